''' <summary>
''' Runs the application with no arguments and closes the default Form1 as soon as it is shown. It
''' then checks the form's title and that settings saving was raised.
''' </summary>
Public Class ApplicationTests
    <Xunit.Fact>
    Public Sub RunShowsForm1AndSavesSettingsWhenItCloses()
        Dim saved = False
        AddHandler LFS_Fuel_Warning.My.Settings.SettingsSaving, Sub(s, e) saved = True
        Dim form = LFS_Fuel_Warning.My.MyProject.Forms.Form1
        AddHandler form.Shown, Sub(s, e) form.Close()

        LFS_Fuel_Warning.My.MyProject.Application.Run(New String() {})

        Xunit.Assert.Equal("LFS Fuel Warning", form.Text)
        Xunit.Assert.True(saved)
    End Sub
End Class
