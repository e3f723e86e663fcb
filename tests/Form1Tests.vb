Imports System.Windows.Forms
Imports Xunit

Public Class Form1Tests

    ''' <summary>
    ''' Shows the form before returning it, because PerformClick raises Click only on a button that
    ''' can be selected, which requires it to be visible.
    ''' </summary>
    Private Function ShownForm() As Form1
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub SayHelloAppendsAfterTheTextThere()
        Dim form = ShownForm()
        form.txtGreet.Text = "typed "
        ' Clicking twice checks that text already typed stays and each greeting, with its trailing
        ' space, is appended after it.
        form.btnHello.PerformClick()
        form.btnHello.PerformClick()
        Assert.Equal("typed Hello, my friend! Hello, my friend! ", form.txtGreet.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub SayHiAppendsTheSameWay()
        Dim form = ShownForm()
        form.btnHello.PerformClick()
        form.btnHi.PerformClick()
        Assert.Equal("Hello, my friend! Hi, pal! ", form.txtGreet.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheBoxAndGreetingsStartAgain()
        Dim form = ShownForm()
        form.btnHi.PerformClick()
        form.btnClear.PerformClick()
        Assert.Equal("", form.txtGreet.Text)
        ' After Clear, the next greeting starts from an empty box.
        form.btnHi.PerformClick()
        Assert.Equal("Hi, pal! ", form.txtGreet.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub StartOpensTheWindowAndStopEndsTheProgram()
        Dim title As String = Nothing, text As String = Nothing
        Dim onIdle As EventHandler = Nothing
        ' The handler removes itself first, so it runs only at the first idle moment, once the
        ' program's window is up.
        onIdle = Sub(sender, e)
                     RemoveHandler Application.Idle, onIdle
                     Dim form = Application.OpenForms.OfType(Of Form1)().Single()
                     title = form.Text
                     text = form.txtGreet.Text
                     form.btnStop.PerformClick()
                 End Sub
        AddHandler Application.Idle, onIdle
        ' This call returns only when the program's Main does, so the asserts rely on the Stop
        ' click ending it.
        GetType(Form1).Assembly.EntryPoint.Invoke(Nothing, Nothing)
        Assert.Equal("One statement event handlers", title)
        Assert.Equal("", text)
    End Sub

End Class
