Imports System.Globalization
Imports System.Windows.Forms
Imports Xunit

Public Class JobTests

    <Fact>
    Public Sub EveryImageLoadsAndFallsBackToTheNeutralCulture()
        ' Each resource property must return a loaded image; a missing or unreadable resource
        ' would show up as Nothing.
        Dim images = {My.Resources._95_icon, My.Resources._95_icon1, My.Resources.close_icone_5186_64,
            My.Resources.close_window_icone_9448_48, My.Resources.dialog_question_icone_9114_128,
            My.Resources.katomic_icone_8152_16, My.Resources.katomic_icone_8152_161,
            My.Resources.katomic_icone_8152_162, My.Resources.katomic_icone_8152_48, My.Resources.未命名}
        Assert.All(images, Sub(image) Assert.NotNull(image))
        Assert.Equal(128, My.Resources.dialog_question_icone_9114_128.Width)
        ' Resource lookup culture is shared state, so it is saved here and restored in Finally to
        ' keep fr-FR from leaking into other tests.
        Dim saved = My.Resources.Culture
        Try
            ' Under fr-FR, the assertion expects the 48-pixel image to still resolve, falling back
            ' to the neutral resources.
            My.Resources.Culture = New CultureInfo("fr-FR")
            Assert.Equal(48, My.Resources.katomic_icone_8152_48.Height)
        Finally
            My.Resources.Culture = saved
        End Try
    End Sub

    <Fact>
    Public Sub StartOpensForm1AndSavesSettingsAtShutdown()
        Dim saved = False
        AddHandler My.Settings.SettingsSaving, Sub(sender, e) saved = True
        Dim mainForm As Form = Nothing
        ' Runs on the first idle tick after startup, captures the first open form and closes it so
        ' Run can return.
        Dim closeWhenShown As EventHandler = Sub(sender, e)
                                                 mainForm = My.Application.OpenForms(0)
                                                 mainForm.Close()
                                             End Sub
        AddHandler Application.Idle, closeWhenShown
        Try
            ' Blocks until the application shuts down.
            My.Application.Run(New String() {})
        Finally
            ' Detached so later idle ticks in the same process don't close other forms.
            RemoveHandler Application.Idle, closeWhenShown
        End Try
        Assert.IsType(Of Form1)(mainForm)
        Assert.True(saved)
    End Sub
End Class
