' The help window's jobs, run under Mono on an Xvfb display.
Public Class Form2Tests

    Private Const Title As String = "PELDERIO EM Aware TNG Calculator, Version 3.0.3"

    ' Once the shown window waits for the user, presses its own OK button; returns that window.
    Private Shared Function PressOKWhenShown() As Func(Of Form)
        Dim pressed As Form = Nothing
        Dim press As EventHandler = Nothing
        press = Sub(s, e)
                    RemoveHandler Application.Idle, press
                    pressed = Application.OpenForms(Application.OpenForms.Count - 1)
                    CType(pressed.Controls("btnOK"), Button).PerformClick()
                End Sub
        AddHandler Application.Idle, press
        Return Function() pressed
    End Function

    <Fact>
    Public Sub ShownWindowHasTitleHelpAndIcon()
        Using form As New Form2()
            form.Show()
            Assert.Equal(Title, form.Text)
            Assert.StartsWith("This is utility application", form.Controls("rbxHelp").Text)
            Assert.EndsWith("© 2015 Mellelor Industries", form.Controls("rbxHelp").Text)
            Assert.NotNull(form.Icon)
        End Using
    End Sub

    <Fact>
    Public Sub OKEndsTheProgramItStarted()
        Dim shown = PressOKWhenShown()
        ' The program's own entry point, which the compiler makes for the StartupObject.
        GetType(Form2).Assembly.EntryPoint.Invoke(Nothing, Nothing)
        Assert.Equal(Title, shown().Text)
        Assert.True(shown().IsDisposed)
    End Sub

    <Fact>
    Public Sub SecondShowDialogKeepsHelpOnce()
        Using form As New Form2()
            PressOKWhenShown()
            form.ShowDialog()
            Dim once As String = form.Controls("rbxHelp").Text
            PressOKWhenShown()
            form.ShowDialog()
            Assert.Equal(once, form.Controls("rbxHelp").Text)
        End Using
    End Sub
End Class
