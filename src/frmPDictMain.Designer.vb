<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPDictMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPDictMain))
        Dim WordUploadedLabel As System.Windows.Forms.Label
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.msAdd = New System.Windows.Forms.ToolStripMenuItem
        Me.msDelete = New System.Windows.Forms.ToolStripMenuItem
        Me.msLine0 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.cms = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmsAdd = New System.Windows.Forms.ToolStripMenuItem
        Me.cmsDelete = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.UploadThisWordToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.wordsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.MyWordsDatabaseDataSet = New MyPhotoDictionary.myWordsDatabaseDataSet
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.txtWord = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.lstWords = New System.Windows.Forms.ListBox
        Me.WordsTableAdapter = New MyPhotoDictionary.myWordsDatabaseDataSetTableAdapters.WordsTableAdapter
        Me.TableAdapterManager = New MyPhotoDictionary.myWordsDatabaseDataSetTableAdapters.TableAdapterManager
        Me.pbUploaded = New System.Windows.Forms.PictureBox
        Me.lblUploaded = New System.Windows.Forms.Label
        Me.lblApproved = New System.Windows.Forms.Label
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Label2 = New System.Windows.Forms.Label
        WordUploadedLabel = New System.Windows.Forms.Label
        Me.MenuStrip1.SuspendLayout()
        Me.cms.SuspendLayout()
        CType(Me.wordsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyWordsDatabaseDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbUploaded, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WordUploadedLabel
        '
        WordUploadedLabel.AutoSize = True
        WordUploadedLabel.Location = New System.Drawing.Point(490, 123)
        WordUploadedLabel.Name = "WordUploadedLabel"
        WordUploadedLabel.Size = New System.Drawing.Size(56, 13)
        WordUploadedLabel.TabIndex = 12
        WordUploadedLabel.Text = "Uploaded:"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(618, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.msAdd, Me.msDelete, Me.msLine0, Me.ExitToolStripMenuItem1})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.FileToolStripMenuItem.Text = "&Main"
        '
        'msAdd
        '
        Me.msAdd.Name = "msAdd"
        Me.msAdd.Size = New System.Drawing.Size(152, 22)
        Me.msAdd.Text = "&Add Word"
        '
        'msDelete
        '
        Me.msDelete.Name = "msDelete"
        Me.msDelete.Size = New System.Drawing.Size(152, 22)
        Me.msDelete.Text = "&Delete word"
        '
        'msLine0
        '
        Me.msLine0.Name = "msLine0"
        Me.msLine0.Size = New System.Drawing.Size(149, 6)
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(152, 22)
        Me.ExitToolStripMenuItem1.Text = "E&xit"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.AboutToolStripMenuItem.Text = "&About"
        '
        'cms
        '
        Me.cms.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmsAdd, Me.cmsDelete, Me.ToolStripSeparator2, Me.UploadThisWordToolStripMenuItem})
        Me.cms.Name = "ContextMenuStrip1"
        Me.cms.Size = New System.Drawing.Size(168, 98)
        '
        'cmsAdd
        '
        Me.cmsAdd.Name = "cmsAdd"
        Me.cmsAdd.Size = New System.Drawing.Size(167, 22)
        Me.cmsAdd.Text = "Add Word"
        '
        'cmsDelete
        '
        Me.cmsDelete.Name = "cmsDelete"
        Me.cmsDelete.Size = New System.Drawing.Size(167, 22)
        Me.cmsDelete.Text = "Delete word"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(164, 6)
        '
        'UploadThisWordToolStripMenuItem
        '
        Me.UploadThisWordToolStripMenuItem.Name = "UploadThisWordToolStripMenuItem"
        Me.UploadThisWordToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.UploadThisWordToolStripMenuItem.Text = "Upload This word"
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.wordsBindingSource, "wordDef", True))
        Me.TextBox1.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(161, 304)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(320, 47)
        Me.TextBox1.TabIndex = 2
        Me.TextBox1.TabStop = False
        '
        'wordsBindingSource
        '
        Me.wordsBindingSource.DataMember = "Words"
        Me.wordsBindingSource.DataSource = Me.MyWordsDatabaseDataSet
        '
        'MyWordsDatabaseDataSet
        '
        Me.MyWordsDatabaseDataSet.DataSetName = "myWordsDatabaseDataSet"
        Me.MyWordsDatabaseDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.wordsBindingSource, "wordPhoto", True))
        Me.PictureBox1.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.wordsBindingSource, "ID_PK", True))
        Me.PictureBox1.Location = New System.Drawing.Point(161, 78)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(320, 220)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 3
        Me.PictureBox1.TabStop = False
        '
        'txtWord
        '
        Me.txtWord.Location = New System.Drawing.Point(12, 49)
        Me.txtWord.Name = "txtWord"
        Me.txtWord.Size = New System.Drawing.Size(139, 20)
        Me.txtWord.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.wordsBindingSource, "enWord", True))
        Me.Label1.Font = New System.Drawing.Font("Courier New", 30.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Purple
        Me.Label1.Location = New System.Drawing.Point(160, 28)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(68, 46)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = ".."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.Image = My.Resources.Resources.logo
        Me.PictureBox2.Location = New System.Drawing.Point(493, 304)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(110, 47)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 6
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.ixteren_mascot
        Me.PictureBox3.Location = New System.Drawing.Point(493, 203)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(110, 95)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.TabIndex = 7
        Me.PictureBox3.TabStop = False
        '
        'lstWords
        '
        Me.lstWords.ContextMenuStrip = Me.cms
        Me.lstWords.DataSource = Me.wordsBindingSource
        Me.lstWords.DisplayMember = "enWord"
        Me.lstWords.FormattingEnabled = True
        Me.lstWords.Location = New System.Drawing.Point(12, 78)
        Me.lstWords.Name = "lstWords"
        Me.lstWords.Size = New System.Drawing.Size(139, 251)
        Me.lstWords.TabIndex = 8
        '
        'WordsTableAdapter
        '
        Me.WordsTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.UpdateOrder = MyPhotoDictionary.myWordsDatabaseDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.WordsTableAdapter = Me.WordsTableAdapter
        '
        'pbUploaded
        '
        Me.pbUploaded.Location = New System.Drawing.Point(552, 116)
        Me.pbUploaded.Name = "pbUploaded"
        Me.pbUploaded.Size = New System.Drawing.Size(28, 25)
        Me.pbUploaded.TabIndex = 18
        Me.pbUploaded.TabStop = False
        '
        'lblUploaded
        '
        Me.lblUploaded.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.wordsBindingSource, "wordUploaded", True))
        Me.lblUploaded.ForeColor = System.Drawing.SystemColors.Control
        Me.lblUploaded.Location = New System.Drawing.Point(421, 35)
        Me.lblUploaded.Name = "lblUploaded"
        Me.lblUploaded.Size = New System.Drawing.Size(100, 23)
        Me.lblUploaded.TabIndex = 20
        Me.lblUploaded.Text = "Label2"
        '
        'lblApproved
        '
        Me.lblApproved.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.wordsBindingSource, "wordApproved", True))
        Me.lblApproved.ForeColor = System.Drawing.SystemColors.Control
        Me.lblApproved.Location = New System.Drawing.Point(527, 35)
        Me.lblApproved.Name = "lblApproved"
        Me.lblApproved.Size = New System.Drawing.Size(100, 23)
        Me.lblApproved.TabIndex = 21
        Me.lblApproved.Text = "Label2"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(366, 354)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(115, 13)
        Me.LinkLabel1.TabIndex = 23
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "http://kids.example"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(166, 354)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(199, 13)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "Submit words or Visit us online on:"
        '
        'frmPDictMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(618, 370)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.lblApproved)
        Me.Controls.Add(Me.lblUploaded)
        Me.Controls.Add(Me.pbUploaded)
        Me.Controls.Add(WordUploadedLabel)
        Me.Controls.Add(Me.lstWords)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtWord)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmPDictMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "My Photo Dictionary"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.cms.ResumeLayout(False)
        CType(Me.wordsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyWordsDatabaseDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbUploaded, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents msDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents wordsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents txtWord As System.Windows.Forms.TextBox
    Friend WithEvents cms As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmsDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents msLine0 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MyWordsDatabaseDataSet As MyPhotoDictionary.myWordsDatabaseDataSet
    Friend WithEvents WordsTableAdapter As MyPhotoDictionary.myWordsDatabaseDataSetTableAdapters.WordsTableAdapter
    Friend WithEvents cmsAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lstWords As System.Windows.Forms.ListBox
    Friend WithEvents TableAdapterManager As MyPhotoDictionary.myWordsDatabaseDataSetTableAdapters.TableAdapterManager
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents UploadThisWordToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UsersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents pbUploaded As System.Windows.Forms.PictureBox
    Friend WithEvents lblUploaded As System.Windows.Forms.Label
    Friend WithEvents lblApproved As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label

End Class
