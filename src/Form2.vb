''' <summary>
''' Shows a help dialog that sets its title and fills a rich text box with numbered usage steps and
''' a notice on load, and closes when OK is clicked.
''' </summary>
Public Class Form2

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "PELDERIO EM Aware TNG Calculator, Version 3.0.3"
        ' Sets the text anew, since Load runs again on each ShowDialog of the same instance.
        rbxHelp.Text = "This is utility application for calculating estimated ESD Event strength data from EM Aware TNG ® ESD monitors (U.S. Patent 6.563.319" & vbCrLf
        ' Each step line ends with its own vbCrLf, and a separate vbCrLf appends an empty line, so
        ' steps are spaced as paragraphs.
        rbxHelp.Text &= vbCrLf
        rbxHelp.Text &= "To use this program, follow the instructions below:" & vbCrLf
        rbxHelp.Text &= vbCrLf
        rbxHelp.Text &= "   1. Select the model used for your measurements, and set the antenna used (local or remote)" & vbCrLf
        rbxHelp.Text &= vbCrLf
        rbxHelp.Text &= "   2. Adjust the Distance slider to reflect the distance of the EM Aware from ESD source." & vbCrLf
        rbxHelp.Text &= vbCrLf
        rbxHelp.Text &= "   3. Adjust the EM Aware Output dBμV slider to reflect the output value from the LCD or SMP." & vbCrLf
        rbxHelp.Text &= vbCrLf
        rbxHelp.Text &= "   4. The estimated discharge strength will be displayed  under Estimated True ESD Voltage." & vbCrLf
        rbxHelp.Text &= vbCrLf
        rbxHelp.Text &= vbCrLf
        rbxHelp.Text &= "Note: ESD Event strength values calculated by this application are for estimates ONLY. Users are encouraged to perform their own characterization in their specific environment" & vbCrLf
        rbxHelp.Text &= vbCrLf
        rbxHelp.Text &= vbCrLf
        ' The closing line has no trailing vbCrLf, so the text ends without a blank line.
        rbxHelp.Text &= "© 2015 Mellelor Industries"
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' For a form shown with ShowDialog, Close hides it rather than disposing it, so the same
        ' instance can be shown again.
        Me.Close()
    End Sub
End Class
