''' <summary>Add and delete: frmAddWord and the delete confirmation, through the main window's menus.</summary>
Public Class WordEditTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets its own instance, so every test works on a fresh word from NewWord, and
    ''' Dispose removes it afterwards whether or not the test stored it.
    ''' </summary>
    Private ReadOnly word As String = NewWord("dog")

    Public Sub Dispose() Implements IDisposable.Dispose
        Remove(word)
    End Sub

    ''' <summary>Fills in the word, chooses the photo file with Photo... (its dialog takes the next answer) and presses OK.</summary>
    Private Function Fill(definition As String, photoFile As String) As Action(Of Form)
        ' The cast fails if the dialog that opens is not a frmAddWord, which makes the test fail
        ' at the wrong window instead of typing into it.
        Return Sub(dialog)
                   Dim add As frmAddWord = CType(dialog, frmAddWord)
                   add.TextBox1.Text = word
                   add.TextBox2.Text = definition
                   ' The file name is set before Photo... is pressed, so the dialog that opens
                   ' already holds it and the next answer only has to accept it.
                   add.ofdPhoto.FileName = photoFile
                   ' Later, so that the timer that answers dialogs can answer the Photo dialog.
                   add.BeginInvoke(Sub()
                                       add.btnPhoto.PerformClick()
                                       ' OK comes after Photo..., because
                                       ' AddWithoutAPhotoCannotBeConfirmed shows that OK alone
                                       ' leaves the dialog open.
                                       add.btnOK.PerformClick()
                                   End Sub)
               End Sub
    End Function

    <Fact>
    Public Sub AddWordStoresTheWordWithItsPhotoAndListsIt()
        Dim image As Byte() = Photo()
        ' In a folder of its own under a name no image has: Mono's Open dialog hangs when Open is
        ' pressed while it is still drawing the thumbnails of the images it lists.
        Dim photoFile As String = IO.Path.Combine(IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), word)).FullName, "photo.tmp")
        IO.File.WriteAllBytes(photoFile, image)
        Using main As frmPDictMain = OpenMain()
            ' The three answers are taken in order: Fill drives frmAddWord, the second presses the
            ' Photo dialog's accept button, and Ok dismisses the single confirmation whose text is
            ' expected.
            Assert.Equal({"Word added to database!"}, Click(main.msAdd, Fill("A loyal pet.", photoFile), Sub(photoDialog) photoDialog.AcceptButton.PerformClick(), Ok))
            SelectWord(main, word)
            Assert.Equal("A loyal pet.", main.TextBox1.Text)
        End Using
        ' The stored row must hold the exact bytes written to the temp file, a wordUploaded of 0
        ' and the user name "admin".
        Dim row As myWordsDatabaseDataSet.WordsRow = Stored(word)
        Assert.Equal(image, row.wordPhoto)
        Assert.Equal(0, row.wordUploaded)
        Assert.Equal("admin", row.userName)
    End Sub

    <Fact>
    Public Sub CancelledAddStoresNothing()
        Using main As frmPDictMain = OpenMain()
            ' The context menu's Add takes the same path as the main menu's, and Cancel after
            ' typing stores nothing.
            Assert.Equal({"Add cancelled..."}, Click(main.cmsAdd, Sub(dialog)
                                                                       CType(dialog, frmAddWord).TextBox1.Text = word
                                                                       CType(dialog, frmAddWord).btnCancel.PerformClick()
                                                                   End Sub, Ok))
        End Using
        Assert.Null(Stored(word))
    End Sub

    <Fact>
    Public Sub AddWithoutAPhotoCannotBeConfirmed()
        Using main As frmPDictMain = OpenMain()
            Assert.Equal({"Add cancelled..."}, Click(main.msAdd, Sub(dialog)
                                                                     Dim add As frmAddWord = CType(dialog, frmAddWord)
                                                                     add.TextBox1.Text = word
                                                                     add.btnOK.PerformClick()
                                                                     ' DialogResult staying None means OK kept the dialog
                                                                     ' open, so Cancel is needed to close it and the
                                                                     ' reported text is the cancel message.
                                                                     Assert.Equal(DialogResult.None, add.DialogResult)
                                                                     add.btnCancel.PerformClick()
                                                                 End Sub, Ok))
        End Using
        Assert.Null(Stored(word))
    End Sub

    <Fact>
    Public Sub DeleteAsksFirstAndNeedsASelectedWord()
        Adapter.Insert(word, "A loyal pet.", Photo(), 0, 0, "admin")
        Using main As frmPDictMain = OpenMain()
            ' Appending "x" gives a text that matches no stored word, so deletion is refused with
            ' a prompt instead of a question.
            main.txtWord.Text = word & "x"
            Assert.Equal({"Please select a word for deletion..."}, Click(main.msDelete, Ok))
            main.txtWord.Text = word
            SelectWord(main, word)
            Dim question As String = "Are you sure you want to delete the word '" & word & "'?"
            Assert.Equal({question}, Click(main.cmsDelete, No))
            Assert.NotNull(Stored(word))
            ' Yes confirms, then Ok dismisses "Word deleted."; afterwards the row is gone and,
            ' with the box still holding the deleted word, the list is expected to be empty.
            Assert.Equal({question, "Word deleted."}, Click(main.msDelete, Yes, Ok))
            Assert.Null(Stored(word))
            Assert.Equal(0, main.lstWords.Items.Count)
        End Using
    End Sub
End Class
