Namespace Global.CustomComments

    ''' <summary>
    ''' The grader's own comments. They are kept one a line in a text file in the same folder under
    ''' My Documents as the trial file, and read afresh each time the ribbon asks for them, so they
    ''' survive a restart of Word. The ribbon offers them in a dynamic menu, one button each; the
    ''' button's id carries the comment's position in the file.
    ''' </summary>
    Public Class Comments

        Const ItemPrefix As String = "CustomComment"
        Const CustomUINamespace As String = "http://schemas.microsoft.com/office/2006/01/customui"

        Dim ribbon As Microsoft.Office.Core.IRibbonUI

        Private ReadOnly Property StorageFolder As String
            Get
                Return Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\Veldafen, Inc\"
            End Get
        End Property

        Private ReadOnly Property StorageFile As String
            Get
                Return StorageFolder & "CustomComments.txt"
            End Get
        End Property

        Private Function Load() As List(Of String)
            If Not System.IO.File.Exists(StorageFile) Then Return New List(Of String)
            Return System.IO.File.ReadAllLines(StorageFile).Where(Function(line) line.Trim() <> "").ToList()
        End Function

        ''' <summary>
        ''' Kept so that the ribbon can be told to ask again for the menu once the comments change.
        ''' </summary>
        Public Sub OnRibbonLoaded(ByVal ribbon As Microsoft.Office.Core.IRibbonUI)
            Me.ribbon = ribbon
        End Sub

        Public Function RootMenuGetVisible(ByVal control As Microsoft.Office.Core.IRibbonControl) As Boolean
            Return Load().Count > 0
        End Function

        ''' <summary>
        ''' The dynamic menu's markup: one button for each saved comment, in the order of the file.
        ''' </summary>
        Public Function RootMenuGetContent(ByVal control As Microsoft.Office.Core.IRibbonControl) As String
            Dim ns As XNamespace = CustomUINamespace
            Dim menu As New XElement(ns + "menu")
            For index As Integer = 0 To Load().Count - 1
                menu.Add(New XElement(ns + "button",
                                      New XAttribute("id", ItemPrefix & index),
                                      New XAttribute("getLabel", "RootMenuGetLabel"),
                                      New XAttribute("onAction", "InsertCustomComment")))
            Next
            Return menu.ToString()
        End Function

        ''' <summary>
        ''' The menu's own caption, or for one of its buttons the text of that button's comment.
        ''' </summary>
        Public Function RootMenuGetLabel(ByVal control As Microsoft.Office.Core.IRibbonControl) As String
            If control.Id.StartsWith(ItemPrefix) Then Return RootMenuGetCommentText(control)
            Return "My Comments"
        End Function

        ''' <summary>
        ''' The comment whose button was clicked, found by the position in the button's id; an id
        ''' that names no saved comment gives an empty text.
        ''' </summary>
        Public Function RootMenuGetCommentText(ByVal control As Microsoft.Office.Core.IRibbonControl) As String
            Dim comments As List(Of String) = Load()
            Dim index As Integer
            If control.Id.StartsWith(ItemPrefix) AndAlso
               Integer.TryParse(control.Id.Substring(ItemPrefix.Length), index) AndAlso
               index >= 0 AndAlso index < comments.Count Then
                Return comments(index)
            End If
            Return ""
        End Function

        ''' <summary>
        ''' Shows the saved comments, one a line, for the grader to change. OK saves them, blank
        ''' lines left out, and has the ribbon build the menu again; Cancel changes nothing.
        ''' </summary>
        Public Sub EditComments(ByVal control As Microsoft.Office.Core.IRibbonControl)
            Using dialog As New System.Windows.Forms.Form(),
                  box As New System.Windows.Forms.TextBox(),
                  buttons As New System.Windows.Forms.FlowLayoutPanel(),
                  okButton As New System.Windows.Forms.Button(),
                  cancelButton As New System.Windows.Forms.Button()

                dialog.Text = "My Comments"
                dialog.ClientSize = New System.Drawing.Size(480, 320)
                dialog.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
                box.Multiline = True
                box.AcceptsReturn = True
                box.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
                box.Dock = System.Windows.Forms.DockStyle.Fill
                box.Lines = Load().ToArray()
                okButton.Text = "OK"
                okButton.DialogResult = System.Windows.Forms.DialogResult.OK
                cancelButton.Text = "Cancel"
                cancelButton.DialogResult = System.Windows.Forms.DialogResult.Cancel
                buttons.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
                buttons.Dock = System.Windows.Forms.DockStyle.Bottom
                buttons.AutoSize = True
                buttons.Controls.Add(cancelButton)
                buttons.Controls.Add(okButton)
                dialog.Controls.Add(box)
                dialog.Controls.Add(buttons)
                dialog.CancelButton = cancelButton

                If dialog.ShowDialog() <> System.Windows.Forms.DialogResult.OK Then Return

                If Not System.IO.Directory.Exists(StorageFolder) Then System.IO.Directory.CreateDirectory(StorageFolder)
                System.IO.File.WriteAllLines(StorageFile, box.Lines.Where(Function(line) line.Trim() <> ""))
                If ribbon IsNot Nothing Then ribbon.Invalidate()
            End Using
        End Sub

    End Class

End Namespace
