''' <summary>Start, browse and filter: the main window's word list, read from the database.</summary>
Public Class WordListTests
    Implements IDisposable

    Private ReadOnly apple As String = NewWord("apple")
    Private ReadOnly cat As String = NewWord("cat")
    Private ReadOnly car As String = NewWord("car")

    ''' <summary>
    ''' Rows are inserted in the order cat, apple, car, so the order check below cannot pass just by
    ''' following insertion order; car has no definition.
    ''' </summary>
    Public Sub New()
        Adapter.Insert(cat, "A small animal.", Photo(), 0, 0, "admin")
        Adapter.Insert(apple, "A fruit.", Photo(), 1, 0, "admin")
        Adapter.Insert(car, Nothing, Photo(), 0, 0, "admin")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Remove(apple)
        Remove(cat)
        Remove(car)
    End Sub

    ''' <summary>
    ''' GetItemText gives the text the list shows for each item, whatever type the items are.
    ''' </summary>
    Private Function Listed(main As frmPDictMain) As List(Of String)
        Return main.lstWords.Items.Cast(Of Object).Select(Function(item) main.lstWords.GetItemText(item)).ToList()
    End Function

    <Fact>
    Public Sub StartListsTheWordsInWordOrder()
        Using main As frmPDictMain = OpenMain()
            Dim words As List(Of String) = Listed(main)
            ' A missing word gives -1, but apple >= 0 with apple < car < cat forces all three to
            ' be present and in alphabetical order.
            Assert.True(words.IndexOf(apple) >= 0 AndAlso words.IndexOf(apple) < words.IndexOf(car) AndAlso words.IndexOf(car) < words.IndexOf(cat))
        End Using
    End Sub

    <Fact>
    Public Sub SelectingAWordShowsItsDefinitionPhotoAndUploadedIcon()
        Using main As frmPDictMain = OpenMain()
            SelectWord(main, cat)
            Assert.Equal("A small animal.", main.TextBox1.Text)
            ' The shown photo is expected to be red at pixel (1,1).
            Assert.Equal(Color.Red.ToArgb(), CType(main.PictureBox1.Image, Bitmap).GetPixel(1, 1).ToArgb())
            Dim notUploaded As Color = CType(main.pbUploaded.Image, Bitmap).GetPixel(0, 0)
            ' The uploaded icon is compared pixel by pixel with the no and yes resources; apple
            ' was inserted with 1 in the fourth argument and is expected to show yes.
            Assert.Equal(Global.MyPhotoDictionary.My.Resources.no.GetPixel(0, 0), notUploaded)
            SelectWord(main, apple)
            Assert.Equal(Global.MyPhotoDictionary.My.Resources.yes.GetPixel(0, 0), CType(main.pbUploaded.Image, Bitmap).GetPixel(0, 0))
        End Using
    End Sub

    <Fact>
    Public Sub TypingKeepsTheWordsThatStartWithTheText()
        Using main As frmPDictMain = OpenMain()
            main.txtWord.Text = "ca"
            Dim words As List(Of String) = Listed(main)
            Assert.Contains(cat, words)
            Assert.Contains(car, words)
            Assert.DoesNotContain(apple, words)
            Assert.All(words, Sub(word) Assert.StartsWith("ca", word))
            ' A quote in the filter text must leave the list empty.
            main.txtWord.Text = "ca'"
            Assert.Empty(Listed(main))
        End Using
    End Sub

    <Fact>
    Public Sub AFilterThatHidesTheSelectedWordListsAndShowsTheOthers()
        Using main As frmPDictMain = OpenMain()
            ' Cat is selected and then filtered out, after which selecting apple must still work.
            SelectWord(main, cat)
            main.txtWord.Text = apple
            Assert.Equal({apple}, Listed(main))
            SelectWord(main, apple)
        End Using
    End Sub
End Class
