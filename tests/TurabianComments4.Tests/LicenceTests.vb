Imports Xunit

''' <summary>
''' The add-in expired on 30 June 2019: the ribbon's buttons follow EnableButton and the expired
''' notice follows NotEnableButton.
''' </summary>
Public Class LicenceTests

    <Fact>
    Public Sub AfterConnectingTodayTheButtonsAreDisabledAndTheNoticeEnabled()
        ' Without DocumentsFolder and without ValidatebyFile, connecting alone applies the date
        ' check, which has passed.
        Dim session As New WordSession()

        Assert.False(session.AddIn.EnableButton(Nothing))
        Assert.True(session.AddIn.NotEnableButton(Nothing))
    End Sub

    <Fact>
    Public Sub FirstTrialRunStoresAnEndFourteenDaysAheadAndStillChecksTheDate()
        Using New DocumentsFolder()
            Dim session As New WordSession()
            ' The before and after readings bracket the call, so the end it computes from the
            ' clock must fall between them.
            Dim before As Long = Date.Now.AddDays(14).Ticks
            session.AddIn.ValidatebyFile()
            Dim after As Long = Date.Now.AddDays(14).Ticks

            ' The trial file's first line holds the end date as a Ticks count written as text.
            Dim storedEnd As Long = CLng(IO.File.ReadAllLines(DocumentsFolder.TrialFile)(0))
            Assert.InRange(storedEnd, before, after)
            ' A new trial does not override the date check, so the buttons stay disabled.
            Assert.False(session.AddIn.EnableButton(Nothing))
        End Using
    End Sub

    <Theory>
    <InlineData(1, True)>
    <InlineData(-1, False)>
    Public Sub LaterTrialRunsFollowTheStoredEnd(ByVal daysToEnd As Integer, ByVal enabled As Boolean)
        Using New DocumentsFolder()
            IO.Directory.CreateDirectory(DocumentsFolder.Folder)
            ' The end is written before the session starts, one day ahead (enabled) or one day
            ' behind (disabled); the notice always takes the opposite state.
            IO.File.WriteAllText(DocumentsFolder.TrialFile, Date.Now.AddDays(daysToEnd).Ticks & Environment.NewLine)
            Dim session As New WordSession()
            session.AddIn.ValidatebyFile()

            Assert.Equal(enabled, session.AddIn.EnableButton(Nothing))
            Assert.Equal(Not enabled, session.AddIn.NotEnableButton(Nothing))
        End Using
    End Sub

End Class
