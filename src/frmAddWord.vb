''' <summary>
''' Asks for a new word, its definition and its photo; frmPDictMain.AddWord2DB stores them on OK.
''' </summary>
Public Class frmAddWord
    ''' <summary>
    ''' The chosen photo file's bytes, Nothing until a photo is chosen; OK is available from then on.
    ''' </summary>
    Public ItemImage As Byte()

    Private Sub btnPhoto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPhoto.Click
        If ofdPhoto.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ItemImage = IO.File.ReadAllBytes(ofdPhoto.FileName)
            pbPhoto.Image = Image.FromStream(New IO.MemoryStream(ItemImage))
            btnOK.Enabled = True
        End If
    End Sub
End Class
