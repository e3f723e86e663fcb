Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ' The Handles clause identifies the control whose event is
    ' handled.
    Private Sub btnHello_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles btnHello.Click
        ' AppendText keeps the existing text, so greetings pile up; the trailing space keeps the
        ' next greeting from running into this one.
        txtGreet.AppendText("Hello, my friend! ")
    End Sub

    Private Sub btnHi_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles btnHi.Click
        txtGreet.AppendText("Hi, pal! ")
    End Sub

    Private Sub btnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles btnClear.Click
        txtGreet.Clear()
    End Sub

    Private Sub btnStop_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles btnStop.Click
        Me.Close()
    End Sub

End Class
