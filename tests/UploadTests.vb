Imports System.IO
Imports System.ServiceModel.Configuration

''' <summary>Upload This word: the word goes to the kidsOps service once, and is then marked uploaded.</summary>
Public Class UploadTests
    Implements IDisposable

    Private ReadOnly uploads As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs/data/uploads"))
    ''' <summary>
    ''' The random suffix keeps each test's word distinct, so rows or upload folders left by other
    ''' tests or runs don't match it.
    ''' </summary>
    Private ReadOnly word As String = NewWord("sun")
    Private ReadOnly image As Byte() = Photo()

    ''' <summary>
    ''' xUnit makes a new instance for each test, so each test inserts its own row here and Dispose
    ''' deletes it afterwards.
    ''' </summary>
    Public Sub New()
        Adapter.Insert(word, "It shines by day.", image, 0, 0, "admin")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Remove(word)
    End Sub

    Private Function Uploaded() As String()
        ' Upload folders are named by time only, so the word is matched through each folder's
        ' word.txt.
        Return Directory.GetDirectories(uploads).Where(Function(folder) File.ReadAllText(Path.Combine(folder, "word.txt")) = word).ToArray()
    End Function

    <Fact>
    Public Sub UploadSendsTheWordOnceAndMarksItUploaded()
        Using main As frmPDictMain = OpenMain()
            SelectWord(main, word)
            ' An empty list means a successful upload shows no message box.
            Assert.Empty(Click(main.UploadThisWordToolStripMenuItem))
            Dim folder As String = Assert.Single(Uploaded())
            Assert.Equal("It shines by day.", File.ReadAllText(Path.Combine(folder, "definition.txt")))
            Assert.Equal("admin", File.ReadAllText(Path.Combine(folder, "user.txt")))
            Assert.Equal(image, File.ReadAllBytes(Path.Combine(folder, "photo")))
            Assert.Equal(1, Stored(word).wordUploaded)
            ' The word is selected again so the window reads the stored flag afresh. The resource
            ' and the picture box hold different Bitmap objects, so one pixel is compared.
            SelectWord(main, word)
            Assert.Equal(Global.MyPhotoDictionary.My.Resources.yes.GetPixel(0, 0), CType(main.pbUploaded.Image, Bitmap).GetPixel(0, 0))

            ' A second upload only shows the message, and the upload folder count stays at one, so
            ' nothing is sent again.
            Assert.Equal({"This Word Already Uploaded"}, Click(main.UploadThisWordToolStripMenuItem, Ok))
            Assert.Single(Uploaded())
        End Using
    End Sub

    <Fact>
    Public Sub FailedUploadSaysWhyAndLeavesTheWordUnmarked()
        Dim endpoint As ChannelEndpointElement = CType(Configuration.ConfigurationManager.GetSection("system.serviceModel/client"), ClientSection).Endpoints(0)
        Dim address As Uri = endpoint.Address
        endpoint.Address = New Uri("http://127.0.0.1:9/kidsOps.asmx")
        Try
            Using main As frmPDictMain = OpenMain()
                SelectWord(main, word)
                Dim message As String = Assert.Single(Click(main.UploadThisWordToolStripMenuItem, Ok))
                ' The message is "Failed to Upload", then a carriage return, then at least one
                ' more character carrying the reason.
                Assert.StartsWith("Failed to Upload" & vbCr, message)
                Assert.True(message.Length > "Failed to Upload".Length + 1)
            End Using
        Finally
            endpoint.Address = address
        End Try
        ' After the failure, the row is still unmarked and no upload folder holds the word.
        Assert.Equal(0, Stored(word).wordUploaded)
        Assert.Empty(Uploaded())
    End Sub
End Class
