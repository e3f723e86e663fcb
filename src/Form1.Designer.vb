Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents txtGreet As System.Windows.Forms.TextBox
    Friend WithEvents btnHello As System.Windows.Forms.Button
    Friend WithEvents btnHi As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents btnStop As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.txtGreet = New System.Windows.Forms.TextBox()
        Me.btnHello = New System.Windows.Forms.Button()
        Me.btnHi = New System.Windows.Forms.Button()
        Me.btnClear = New System.Windows.Forms.Button()
        Me.btnStop = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txtGreet
        '
        Me.txtGreet.Location = New System.Drawing.Point(32, 22)
        Me.txtGreet.Multiline = True
        Me.txtGreet.Name = "txtGreet"
        Me.txtGreet.Size = New System.Drawing.Size(280, 200)
        Me.txtGreet.TabIndex = 5
        Me.txtGreet.Text = ""
        '
        'btnHello
        '
        Me.btnHello.Location = New System.Drawing.Point(32, 254)
        Me.btnHello.Name = "btnHello"
        Me.btnHello.Size = New System.Drawing.Size(112, 40)
        Me.btnHello.TabIndex = 0
        Me.btnHello.Text = "Say hello"
        '
        'btnHi
        '
        Me.btnHi.Location = New System.Drawing.Point(200, 254)
        Me.btnHi.Name = "btnHi"
        Me.btnHi.Size = New System.Drawing.Size(112, 40)
        Me.btnHi.TabIndex = 2
        Me.btnHi.Text = "Say hi"
        '
        'btnClear
        '
        Me.btnClear.Location = New System.Drawing.Point(32, 310)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(112, 40)
        Me.btnClear.TabIndex = 3
        Me.btnClear.Text = "Clear"
        '
        'btnStop
        '
        Me.btnStop.Location = New System.Drawing.Point(200, 310)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(112, 40)
        Me.btnStop.TabIndex = 4
        Me.btnStop.Text = "Stop"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(9, 22)
        Me.ClientSize = New System.Drawing.Size(344, 373)
        Me.Controls.Add(Me.btnStop)
        Me.Controls.Add(Me.btnClear)
        Me.Controls.Add(Me.btnHi)
        Me.Controls.Add(Me.btnHello)
        Me.Controls.Add(Me.txtGreet)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "Form1"
        Me.Text = "One statement event handlers"
        Me.ResumeLayout(False)

    End Sub

End Class
