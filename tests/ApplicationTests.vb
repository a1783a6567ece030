Imports System.Windows.Forms
Imports Xunit

Public Class ApplicationTests
    <Fact>
    Public Sub RunOpensForm1AndSavesSettingsWhenItCloses()
        Dim opened As Form = Nothing
        Dim saved = False
        ' The flag records whether My.Settings was saved, which the test expects to happen when
        ' Run shuts the application down.
        AddHandler My.Settings.SettingsSaving, Sub() saved = True
        Dim closeOpenWindow As EventHandler = Sub()
                                                  ' The handler removes itself first because Idle is
                                                  ' raised repeatedly, and the form must be closed
                                                  ' only once.
                                                  RemoveHandler Application.Idle, closeOpenWindow
                                                  ' OpenForms(0) is the form Run showed, kept so its
                                                  ' type can be checked after Run returns.
                                                  opened = Application.OpenForms(0)
                                                  opened.Close()
                                              End Sub
        AddHandler Application.Idle, closeOpenWindow
        ' Run blocks in the message loop until closing that form ends the application.
        My.MyProject.Application.Run(New String() {})
        Assert.IsType(Of Form1)(opened)
        Assert.True(saved)
    End Sub
End Class
