Imports MyPhotoDictionary.kidsOpsService
Public Class frmPDictMain
    ''' <summary>
    ''' Set in DelWord just before the delete confirmation.
    ''' </summary>
    Private wordId As Integer

    Private Sub frmPDictMain_Load(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fill the table adapter
        fillAdapter()
    End Sub
    ' Method to fill adapter
    Private Sub fillAdapter()
        ' Fill the adapter
        WordsTableAdapter.Fill(MyWordsDatabaseDataSet.Words)
    End Sub
    ' Add word into database
    Private Sub AddWord2DB()
        ' Makee a new instanceof add word form           
        Dim frm As frmAddWord = New frmAddWord
        ' show the form 
        Dim result As DialogResult = frm.ShowDialog()
        ' Check if add is cancelled or not
        If (result = Windows.Forms.DialogResult.Cancel) Then
            ' On cancel nothing is inserted and the list is not reloaded.
            MessageBox.Show("Add cancelled...", "My Photo Dictionary", _
                 MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' set the word details
        Dim enWord As String = frm.TextBox1.Text
        Dim defWord As String = frm.TextBox2.Text
        Dim photoWord As Byte() = frm.ItemImage
        ' Add the word with image
        WordsTableAdapter.Insert(enWord, defWord, photoWord, 0, 0, userName)
        ' Fill the adapter
        fillAdapter()
        ' show the message
        MessageBox.Show("Word added to database!", "My Photo Dictionary", _
                   MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    ' Word Deleting
    Private Sub DelWord()
        Dim msg As String
        Dim response As System.Windows.Forms.DialogResult

        ' Check for selected word to delete if no msg word is selected
        If lstWords.SelectedIndex < 0 Then
            ' SelectedIndex is -1 when nothing is selected, for example when the filter leaves the
            ' list empty.
            MessageBox.Show("Please select a word for deletion...", "My Photo Dictionary", _
                   MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' get the wordid
        wordId = WordsTableAdapter.WordIdByEnWord(Label1.Text)
        ' show the message box
        ' set the message
        msg = "Are you sure you want to delete the word '" + Trim(Label1.Text) + "'?"
        ' Display the message
        response = MessageBox.Show(msg, "My Photo Dictionary", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        ' Check for yes/No response
        If (response = Windows.Forms.DialogResult.No) Then
        Else
            'delete that word
            WordsTableAdapter.DeleteWord(wordId)
            ' fill the adapter
            fillAdapter()
            ' show the message
            MessageBox.Show("Word deleted.", "My Photo Dictionary", _
                  MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub AddToolStripMenuItem_Click(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles msAdd.Click, cmsAdd.Click
        ' Add a word in Database
        AddWord2DB()
    End Sub

    ''' <summary>
    ''' The filter is a prefix match: typing "ca" keeps only words starting with "ca". Single quotes
    ''' are doubled so a typed apostrophe cannot end the quoted filter string.
    ''' </summary>
    Private Sub txtWord_TextChanged(ByVal sender As System.Object, _
            ByVal e As System.EventArgs) Handles txtWord.TextChanged
        ' Back to the first word first: under Mono a position past the end of the filtered list
        ' stops the list from being refreshed.
        wordsBindingSource.Position = 0
        ' filter the words  binding source view words
        wordsBindingSource.Filter = "enword Like '" + txtWord.Text.Replace("'", "''") + "%'"
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, _
          ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox.ShowDialog()
    End Sub

    Private Sub ExitToolStripMenuItem1_Click(ByVal sender As System.Object, _
           ByVal e As System.EventArgs) Handles ExitToolStripMenuItem1.Click
        Me.Close()
    End Sub

    Private Sub DeleteToolStripMenuItem1_Click(ByVal sender As System.Object, _
           ByVal e As System.EventArgs) Handles msDelete.Click, cmsDelete.Click
        DelWord()
    End Sub


    Private Sub UploadThisWordToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UploadThisWordToolStripMenuItem.Click
        uploadWord()
        ' Reload so the uploaded flag and icon show the change made by UpdateUploaded.
        fillAdapter()

    End Sub
    ''' <summary>
    ''' Sends the selected word, its definition and its photo to the kidsOps service, then marks its
    ''' row as uploaded.
    ''' </summary>
    Private Sub uploadWord()

        Dim enWord, defWord As String
        Dim uploaded, approved As Integer
        Dim rowId As Integer
        Dim wordImage As Byte()

        Dim DRV As DataRowView = CType(Me.lstWords.SelectedItem, DataRowView)
        ' With nothing selected, return without any message.
        If DRV Is Nothing Then
            Exit Sub
        End If

        enWord = Trim(CType(DRV("enWord"), String))
        defWord = Trim(CType(DRV("wordDef"), String))
        wordImage = CType(DRV("wordPhoto"), Byte())
        approved = CType(DRV("wordApproved"), Integer)
        uploaded = CType(DRV("wordUploaded"), Integer)
        rowId = CType(DRV("ID_PK"), Integer)

        ' A flag of 1 means the word was already sent, so no second upload is made.
        If uploaded = 1 Then
            MsgBox("This Word Already Uploaded")
            Exit Sub
        Else

            ' UpdateUploaded runs only if wordUpload returns without an exception, so a failed
            ' upload leaves the row unmarked and it can be sent again.
            ' The client is closed after the upload, or aborted if anything failed, so no channel is left open.
            Dim myService As kidsOpsSoapClient = Nothing
            Try
                myService = New kidsOpsSoapClient()

                myService.wordUpload(enWord, defWord, wordImage, userName)
                myService.Close()

                WordsTableAdapter.UpdateUploaded(rowId)

            Catch ex As Exception
                If myService IsNot Nothing Then myService.Abort()
                MsgBox("Failed to Upload" + vbCr + ex.Message)
            End Try

        End If

    End Sub


    ''' <summary>
    ''' Runs on every selection change. lblUploaded is bound to wordUploaded, so its text is that
    ''' row's flag. Only "0" and "1" set an icon; any other value keeps the previous one.
    ''' </summary>
    Private Sub lstWords_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstWords.SelectedIndexChanged
        Select Case (lblUploaded.Text)
            Case 0
                pbUploaded.Image = My.Resources.no
            Case 1
                pbUploaded.Image = My.Resources.yes
        End Select
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Diagnostics.Process.Start("http://kids.example")
    End Sub
End Class
