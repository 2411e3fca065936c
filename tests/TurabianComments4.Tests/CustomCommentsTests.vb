Imports Xunit

''' <summary>The grader's own comments: the dynamic menu, inserting one, and the editor.</summary>
Public Class CustomCommentsTests

    ''' <summary>
    ''' Stands in for Word's ribbon so a test can count how often the add-in asks for the ribbon to
    ''' be rebuilt.
    ''' </summary>
    Private Class RibbonUI
        Implements Microsoft.Office.Core.IRibbonUI

        ''' <summary>
        ''' The editor tests expect 1 after OK and 0 after Cancel.
        ''' </summary>
        Public Invalidated As Integer

        Public Sub Invalidate() Implements Microsoft.Office.Core.IRibbonUI.Invalidate
            Invalidated += 1
        End Sub
    End Class

    ''' <summary>
    ''' Writes the saved comments one per line into the add-in's comments file, making the folder
    ''' first because DocumentsFolder may have left none.
    ''' </summary>
    Private Shared Sub Save(ParamArray ByVal comments As String())
        IO.Directory.CreateDirectory(DocumentsFolder.Folder)
        IO.File.WriteAllLines(DocumentsFolder.CommentsFile, comments)
    End Sub

    Private Shared Function MenuButtons(ByVal session As WordSession) As List(Of XElement)
        ' RootMenuGetContent returns the dynamic menu as XML text; its child elements are the
        ' buttons, one per saved comment.
        Return XElement.Parse(CStr(session.CallBack("RootMenuGetContent", "RootMenu"))).Elements().ToList()
    End Function

    <Fact>
    Public Sub TheMenuOffersEachSavedCommentAndClickingOneInsertsIt()
        ' DocumentsFolder sets the user's own files aside, so the test controls exactly which
        ' comments exist, and restores them on dispose.
        Using New DocumentsFolder()
            Save("Cite the primary source.", "See me about this paragraph.")
            Dim session As New WordSession()

            Assert.True(CBool(session.CallBack("RootMenuGetVisible", "RootMenu")))
            Assert.Equal("My Comments", session.CallBack("RootMenuGetLabel", "RootMenu"))
            Dim buttons = MenuButtons(session)
            Assert.Equal(2, buttons.Count)
            Assert.All(buttons, Sub(b)
                                    Assert.Equal("button", b.Name.LocalName)
                                    Assert.Equal("http://schemas.microsoft.com/office/2006/01/customui", b.Name.NamespaceName)
                                    Assert.Equal("InsertCustomComment", b.Attribute("onAction").Value)
                                    Assert.Equal("RootMenuGetLabel", b.Attribute("getLabel").Value)
                                End Sub)
            ' The ids must differ because InsertCustomComment and RootMenuGetLabel serve every
            ' button and can tell the buttons apart only by id.
            Dim second As String = buttons(1).Attribute("id").Value
            Assert.NotEqual(buttons(0).Attribute("id").Value, second)
            Assert.Equal("See me about this paragraph.", session.CallBack("RootMenuGetLabel", second))

            ' Calls the onAction the markup names, passing the button's id, as Word would on a
            ' click.
            session.CallBack(buttons(1).Attribute("onAction").Value, second)

            Dim comment = Assert.Single(session.Document.Comments)
            Assert.Equal("See me about this paragraph.", comment.Text)
            Assert.Equal(WordSession.Phrase, comment.Scope.Text)
        End Using
    End Sub

    <Fact>
    Public Sub WithNoSavedCommentsTheMenuIsHiddenAndEmpty()
        Using New DocumentsFolder()
            Dim session As New WordSession()

            ' With no comments file, the menu is hidden rather than shown empty.
            Assert.False(CBool(session.CallBack("RootMenuGetVisible", "RootMenu")))
            Assert.Empty(MenuButtons(session))
        End Using
    End Sub

    <Fact>
    Public Sub AnIdThatNamesNoSavedCommentGivesNoText()
        Using New DocumentsFolder()
            Save("Only one.")
            Dim session As New WordSession()

            ' Turning each 0 in the only button's id into 1 gives an id that points at no saved
            ' line; the text callback must then answer with an empty string rather than fail.
            Assert.Equal("", session.CallBack("RootMenuGetCommentText", MenuButtons(session)(0).Attribute("id").Value.Replace("0", "1")))
        End Using
    End Sub

    ''' <summary>
    ''' Runs EditComments, and once its dialog is shown hands the dialog to act, as a grader would
    ''' type and click; a dialog that act leaves open is closed.
    ''' </summary>
    Private Shared Sub EditWithDialog(ByVal session As WordSession, ByVal act As Action(Of Windows.Forms.Form))
        ' Assertions that fail inside the tick are kept here and rethrown after EditComments
        ' returns, so they fail the test from its own flow.
        Dim failure As Exception = Nothing
        ' Polling is needed because EditComments blocks while its modal dialog is open; the
        ' dialog's message loop is what keeps this Forms timer ticking.
        Using timer As New Windows.Forms.Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    ' The first visible open form is taken as the dialog; until it appears, the
                    ' tick returns and tries again 50 ms later.
                    Dim dialog = Windows.Forms.Application.OpenForms.Cast(Of Windows.Forms.Form)().FirstOrDefault(Function(f) f.Visible)
                    If dialog Is Nothing Then Return
                    ' Stopped before act runs, so act runs once even if it pumps further messages.
                    timer.Stop()
                    Try
                        act(dialog)
                    Catch ex As Exception
                        failure = ex
                    End Try
                    ' Closing a dialog that act left open lets EditComments return instead of
                    ' hanging the test.
                    If dialog.Visible Then dialog.Close()
                End Sub
            timer.Start()
            session.CallBack("EditComments", "EditComments")
        End Using
        If failure IsNot Nothing Then Throw failure
    End Sub

    Private Shared Sub Press(ByVal dialog As Windows.Forms.Form, ByVal text As String)
        ' Looks only one level down, at the children of the form's controls, so the button must
        ' sit inside a container; Single fails if no button, or more than one, has that caption.
        Dim button = dialog.Controls.Cast(Of Windows.Forms.Control)().SelectMany(Function(c) c.Controls.Cast(Of Windows.Forms.Control)()).
            OfType(Of Windows.Forms.Button)().Single(Function(b) b.Text = text)
        button.PerformClick()
    End Sub

    <Fact>
    Public Sub TheEditorSavesWhatIsTypedWithoutBlankLines()
        Using New DocumentsFolder()
            Save("Old comment.")
            Dim session As New WordSession()
            Dim ribbon As New RibbonUI()
            ' Giving the add-in the fake ribbon makes the editor's save visible as an Invalidate
            ' call.
            session.AddIn.OnRibbonLoaded(ribbon)

            EditWithDialog(session,
                Sub(dialog)
                    Dim box = dialog.Controls.OfType(Of Windows.Forms.TextBox)().Single()
                    ' The editor opens filled with the saved comments, one per line.
                    Assert.Equal({"Old comment."}, box.Lines)
                    ' The whitespace-only middle line must be dropped when the editor saves.
                    box.Text = "Old comment." & vbCrLf & "  " & vbCrLf & "New comment."
                    Press(dialog, "OK")
                End Sub)

            Assert.Equal({"Old comment.", "New comment."}, IO.File.ReadAllLines(DocumentsFolder.CommentsFile))
            Assert.Equal(1, ribbon.Invalidated)
            ' The menu is rebuilt from the new file, so it now has two buttons.
            Assert.Equal(2, MenuButtons(session).Count)
        End Using
    End Sub

    <Fact>
    Public Sub CancellingTheEditorKeepsTheOldComments()
        Using New DocumentsFolder()
            Save("Old comment.")
            Dim session As New WordSession()
            Dim ribbon As New RibbonUI()
            session.AddIn.OnRibbonLoaded(ribbon)

            EditWithDialog(session,
                Sub(dialog)
                    dialog.Controls.OfType(Of Windows.Forms.TextBox)().Single().Text = "Something else."
                    ' On Cancel the typed text is discarded: the file keeps its old line and the
                    ' ribbon is not invalidated.
                    Press(dialog, "Cancel")
                End Sub)

            Assert.Equal({"Old comment."}, IO.File.ReadAllLines(DocumentsFolder.CommentsFile))
            Assert.Equal(0, ribbon.Invalidated)
        End Using
    End Sub

End Class
