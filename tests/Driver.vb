Imports System.Reflection
Imports MyPhotoDictionary.myWordsDatabaseDataSetTableAdapters

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's windows as a user would: clicks a menu item and answers, in turn, each
''' modal dialog that opens meanwhile, keeping the texts of the message boxes met.
''' </summary>
Friend Module Driver
    Friend ReadOnly Ok As Action(Of Form) = Sub(f) f.DialogResult = DialogResult.OK
    Friend ReadOnly Yes As Action(Of Form) = Sub(f) f.DialogResult = DialogResult.Yes
    Friend ReadOnly No As Action(Of Form) = Sub(f) f.DialogResult = DialogResult.No

    Friend ReadOnly Adapter As WordsTableAdapter = UseTheConfigurationFile()

    ' Mono's settings provider reads the configuration file of the test host, not this one's.
    Private Function UseTheConfigurationFile() As WordsTableAdapter
        Dim section = CType(Configuration.ConfigurationManager.GetSection("applicationSettings/MyPhotoDictionary.My.MySettings"), Configuration.ClientSettingsSection)
        Global.MyPhotoDictionary.My.MySettings.Default("myWordsDatabaseConnectionString") = section.Settings.Get("myWordsDatabaseConnectionString").Value.ValueXml.InnerText
        Return New WordsTableAdapter()
    End Function

    Friend Function OpenMain() As frmPDictMain
        Dim main As New frmPDictMain()
        main.Show()
        Return main
    End Function

    ''' <summary>Clicks item and returns the texts of the message boxes it showed.</summary>
    Friend Function Click(item As ToolStripItem, ParamArray answers() As Action(Of Form)) As List(Of String)
        Dim messages As New List(Of String)
        Dim pending As New Queue(Of Action(Of Form))(answers)
        Dim answered As New HashSet(Of Form)
        Dim failure As Exception = Nothing
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each dialog As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form))
                        If dialog.Modal AndAlso dialog.Visible AndAlso answered.Add(dialog) Then
                            Dim text As FieldInfo = dialog.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                            If text IsNot Nothing Then messages.Add(CStr(text.GetValue(dialog)))
                            ' An exception thrown here would end in Windows Forms' own error dialog.
                            Try
                                If pending.Count = 0 Then Throw New Xunit.Sdk.XunitException("Unexpected dialog " & dialog.Text)
                                pending.Dequeue()(dialog)
                            Catch ex As Exception
                                failure = ex
                                dialog.DialogResult = DialogResult.Cancel
                            End Try
                        End If
                    Next
                End Sub
            timer.Start()
            item.PerformClick()
        End Using
        If failure IsNot Nothing Then Throw failure
        Assert.Empty(pending)
        Return messages
    End Function

    Friend Function NewWord(prefix As String) As String
        Return prefix & Guid.NewGuid().ToString("N").Substring(0, 10)
    End Function

    Friend Function Photo() As Byte()
        Using image As New Bitmap(3, 2), stream As New IO.MemoryStream()
            image.SetPixel(1, 1, Color.Red)
            image.Save(stream, Imaging.ImageFormat.Png)
            Return stream.ToArray()
        End Using
    End Function

    ''' <summary>The word's row as the program reads it, Nothing when there is none.</summary>
    Friend Function Stored(word As String) As myWordsDatabaseDataSet.WordsRow
        Return Adapter.GetData().FirstOrDefault(Function(row) row.enWord = word)
    End Function

    Friend Sub Remove(word As String)
        Dim id As Long? = Adapter.WordIdByEnWord(word)
        If id.HasValue Then Adapter.DeleteWord(id.Value)
    End Sub

    Friend Sub SelectWord(main As frmPDictMain, word As String)
        main.lstWords.SelectedIndex = main.lstWords.FindStringExact(word)
        Assert.Equal(word, main.Label1.Text)
    End Sub
End Module
