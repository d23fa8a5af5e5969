''' <summary>
''' Tests run the application's settings saving, resource loading and main form creation against the
''' shared My.Application and My.Resources objects.
''' </summary>
Public Class AppTests

    ''' <summary>
    ''' Calls a non-public instance member of WindowsFormsApplicationBase on My.Application through
    ''' reflection; property getters are reached by their get_ method names.
    ''' </summary>
    Private Shared Function CallProtected(name As String) As Object
        Return GetType(WindowsFormsApplicationBase).GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(My.Application, Nothing)
    End Function

    <Fact>
    Public Sub ShutdownSavesSettingsOnlyWhileSaveMySettingsOnExitIsOn()
        Dim saves As Integer
        AddHandler My.Settings.SettingsSaving, Sub() saves += 1
        ' With the flag on, this call saves once; the second call is made with the flag off and
        ' must not save, so the total is 1.
        CallProtected("OnShutdown")
        My.Application.SaveMySettingsOnExit = False
        CallProtected("OnShutdown")
        ' Restores the default so later tests see saving switched back on.
        My.Application.SaveMySettingsOnExit = True
        Assert.Equal(1, saves)
    End Sub

    <Fact>
    Public Sub ReputationBitmapsLoadAlsoForACultureWithoutResources()
        ' Nothing makes lookups use the current UI culture, so each bitmap must resolve to 16 by
        ' 16 under both cultures.
        For Each culture In {New CultureInfo("fr-FR"), Nothing}
            My.Resources.Resource1.Culture = culture
            For Each image In {My.Resources.Resource1.reputation_balance, My.Resources.Resource1.reputation_highpos, My.Resources.Resource1.reputation_neg, My.Resources.Resource1.reputation_off, My.Resources.Resource1.reputation_pos}
                Assert.Equal(New Size(16, 16), image.Size)
            Next
        Next
    End Sub

    <Fact>
    Public Sub MainFormIsForm1ShowingFiveImages()
        CallProtected("OnCreateMainForm")
        Dim form As Form1 = CallProtected("get_MainForm")
        Assert.Equal(5, form.Controls.Count)
        Assert.All(form.Controls.Cast(Of PictureBox)(), Sub(picture) Assert.NotNull(picture.Image))
    End Sub
End Class
