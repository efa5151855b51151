Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents daInfo As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents dgTitles As System.Windows.Forms.DataGrid
    Friend WithEvents dgMedia As System.Windows.Forms.DataGrid
    Friend WithEvents DsVideo As VideoBaseTwo.dsType
    Friend WithEvents ofdDat As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents mnuFile As System.Windows.Forms.MenuItem
    Friend WithEvents mnuOptions As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuOptionsTxt As System.Windows.Forms.MenuItem
    Friend WithEvents mnuOptionsHtm As System.Windows.Forms.MenuItem
    Friend WithEvents mnuOptionsDat As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelphelp As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelpAbout As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelpWebsite As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFilePrint As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFileExit As System.Windows.Forms.MenuItem
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents sfdTxt As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents mnuFileSetup As System.Windows.Forms.MenuItem
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents mnuFilePreview As System.Windows.Forms.MenuItem
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents btnDeleteRow As System.Windows.Forms.Button
    Friend WithEvents btnNewFilm As System.Windows.Forms.Button
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents lblCountPrint As System.Windows.Forms.Label
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents sfdHtm As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents mnuOptionsCustom As System.Windows.Forms.MenuItem
    Friend WithEvents mnuOptionsCustomGenre As System.Windows.Forms.MenuItem
    Friend WithEvents mnuOptionsCustomRating As System.Windows.Forms.MenuItem
    Friend WithEvents mnuOptionsCustomSubTitle As System.Windows.Forms.MenuItem
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents daTitles As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents daMedia As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuOptionsXml As System.Windows.Forms.MenuItem
    Friend WithEvents sfdXml As System.Windows.Forms.SaveFileDialog
    Friend WithEvents mnuOptionsReadXml As System.Windows.Forms.MenuItem
    Friend WithEvents ofdReadXml As System.Windows.Forms.OpenFileDialog
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents mnuDonate As System.Windows.Forms.MenuItem
    Friend WithEvents btnInfo As System.Windows.Forms.Button
    Friend WithEvents OleDbConnection2 As System.Data.OleDb.OleDbConnection
    Friend WithEvents DsInfo1 As VideoBaseTwo.dsInfo
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents btnFilter As System.Windows.Forms.Button
    Friend WithEvents lblFilter As System.Windows.Forms.Label
    Friend WithEvents btnReport As System.Windows.Forms.Button
    Friend WithEvents mnuHelpCom As System.Windows.Forms.MenuItem
    Friend WithEvents MenuContact As System.Windows.Forms.MenuItem

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.dgTitles = New System.Windows.Forms.DataGrid
        Me.dgMedia = New System.Windows.Forms.DataGrid
        Me.ofdDat = New System.Windows.Forms.OpenFileDialog
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnUpdate = New System.Windows.Forms.Button
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.mnuFile = New System.Windows.Forms.MenuItem
        Me.mnuFileSetup = New System.Windows.Forms.MenuItem
        Me.mnuFilePreview = New System.Windows.Forms.MenuItem
        Me.mnuFilePrint = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.mnuFileExit = New System.Windows.Forms.MenuItem
        Me.mnuOptions = New System.Windows.Forms.MenuItem
        Me.mnuOptionsTxt = New System.Windows.Forms.MenuItem
        Me.mnuOptionsHtm = New System.Windows.Forms.MenuItem
        Me.mnuOptionsXml = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.mnuOptionsCustom = New System.Windows.Forms.MenuItem
        Me.mnuOptionsCustomGenre = New System.Windows.Forms.MenuItem
        Me.mnuOptionsCustomRating = New System.Windows.Forms.MenuItem
        Me.mnuOptionsCustomSubTitle = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.mnuOptionsDat = New System.Windows.Forms.MenuItem
        Me.mnuOptionsReadXml = New System.Windows.Forms.MenuItem
        Me.mnuHelp = New System.Windows.Forms.MenuItem
        Me.mnuHelphelp = New System.Windows.Forms.MenuItem
        Me.mnuHelpAbout = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.mnuHelpWebsite = New System.Windows.Forms.MenuItem
        Me.mnuHelpCom = New System.Windows.Forms.MenuItem
        Me.MenuContact = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.mnuDonate = New System.Windows.Forms.MenuItem
        Me.sfdTxt = New System.Windows.Forms.SaveFileDialog
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me.btnDeleteRow = New System.Windows.Forms.Button
        Me.btnNewFilm = New System.Windows.Forms.Button
        Me.lblCountPrint = New System.Windows.Forms.Label
        Me.btnEdit = New System.Windows.Forms.Button
        Me.sfdHtm = New System.Windows.Forms.SaveFileDialog
        Me.daTitles = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.daMedia = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand
        Me.DsVideo = New VideoBaseTwo.dsType
        Me.sfdXml = New System.Windows.Forms.SaveFileDialog
        Me.ofdReadXml = New System.Windows.Forms.OpenFileDialog
        Me.btnSearch = New System.Windows.Forms.Button
        Me.btnInfo = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.daInfo = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection2 = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand
        Me.DsInfo1 = New VideoBaseTwo.dsInfo
        Me.btnFilter = New System.Windows.Forms.Button
        Me.lblFilter = New System.Windows.Forms.Label
        Me.btnReport = New System.Windows.Forms.Button
        CType(Me.dgTitles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgMedia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsVideo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgTitles
        '
        Me.dgTitles.AlternatingBackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.dgTitles.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dgTitles.BackgroundColor = System.Drawing.Color.LightSteelBlue
        Me.dgTitles.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgTitles.CaptionBackColor = System.Drawing.Color.LightSteelBlue
        Me.dgTitles.CaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.dgTitles.CaptionForeColor = System.Drawing.Color.MidnightBlue
        Me.dgTitles.CaptionText = "Titles"
        Me.dgTitles.DataMember = ""
        Me.dgTitles.FlatMode = True
        Me.dgTitles.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.dgTitles.ForeColor = System.Drawing.Color.MidnightBlue
        Me.dgTitles.GridLineColor = System.Drawing.Color.Gainsboro
        Me.dgTitles.GridLineStyle = System.Windows.Forms.DataGridLineStyle.None
        Me.dgTitles.HeaderBackColor = System.Drawing.Color.MidnightBlue
        Me.dgTitles.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.dgTitles.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.dgTitles.LinkColor = System.Drawing.Color.Teal
        Me.dgTitles.Location = New System.Drawing.Point(56, 48)
        Me.dgTitles.Name = "dgTitles"
        Me.dgTitles.ParentRowsBackColor = System.Drawing.Color.Gainsboro
        Me.dgTitles.ParentRowsForeColor = System.Drawing.Color.MidnightBlue
        Me.dgTitles.PreferredColumnWidth = 98
        Me.dgTitles.ReadOnly = True
        Me.dgTitles.SelectionBackColor = System.Drawing.Color.CadetBlue
        Me.dgTitles.SelectionForeColor = System.Drawing.Color.WhiteSmoke
        Me.dgTitles.Size = New System.Drawing.Size(448, 208)
        Me.dgTitles.TabIndex = 0
        '
        'dgMedia
        '
        Me.dgMedia.AllowNavigation = False
        Me.dgMedia.AllowSorting = False
        Me.dgMedia.AlternatingBackColor = System.Drawing.Color.AliceBlue
        Me.dgMedia.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dgMedia.BackgroundColor = System.Drawing.Color.LightSteelBlue
        Me.dgMedia.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgMedia.CaptionBackColor = System.Drawing.Color.LightSteelBlue
        Me.dgMedia.CaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.dgMedia.CaptionForeColor = System.Drawing.Color.MidnightBlue
        Me.dgMedia.CaptionText = "Media"
        Me.dgMedia.DataMember = ""
        Me.dgMedia.FlatMode = True
        Me.dgMedia.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.dgMedia.ForeColor = System.Drawing.Color.MidnightBlue
        Me.dgMedia.GridLineColor = System.Drawing.Color.Gainsboro
        Me.dgMedia.GridLineStyle = System.Windows.Forms.DataGridLineStyle.None
        Me.dgMedia.HeaderBackColor = System.Drawing.Color.MidnightBlue
        Me.dgMedia.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.dgMedia.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.dgMedia.LinkColor = System.Drawing.Color.Teal
        Me.dgMedia.Location = New System.Drawing.Point(56, 272)
        Me.dgMedia.Name = "dgMedia"
        Me.dgMedia.ParentRowsBackColor = System.Drawing.Color.Gainsboro
        Me.dgMedia.ParentRowsForeColor = System.Drawing.Color.MidnightBlue
        Me.dgMedia.PreferredColumnWidth = 76
        Me.dgMedia.ReadOnly = True
        Me.dgMedia.RowHeadersVisible = False
        Me.dgMedia.SelectionBackColor = System.Drawing.Color.CadetBlue
        Me.dgMedia.SelectionForeColor = System.Drawing.Color.WhiteSmoke
        Me.dgMedia.Size = New System.Drawing.Size(304, 96)
        Me.dgMedia.TabIndex = 1
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.AliceBlue
        Me.btnExit.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.ForeColor = System.Drawing.Color.Purple
        Me.btnExit.Location = New System.Drawing.Point(528, 304)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(80, 32)
        Me.btnExit.TabIndex = 6
        Me.btnExit.Text = "Exit"
        '
        'btnUpdate
        '
        Me.btnUpdate.BackColor = System.Drawing.Color.AliceBlue
        Me.btnUpdate.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUpdate.ForeColor = System.Drawing.Color.Purple
        Me.btnUpdate.Location = New System.Drawing.Point(528, 272)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(80, 32)
        Me.btnUpdate.TabIndex = 7
        Me.btnUpdate.Text = "Update"
        '
        'MenuItem5
        '
        Me.MenuItem5.Index = -1
        Me.MenuItem5.Text = "-"
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFile, Me.mnuOptions, Me.mnuHelp})
        '
        'mnuFile
        '
        Me.mnuFile.Index = 0
        Me.mnuFile.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFileSetup, Me.mnuFilePreview, Me.mnuFilePrint, Me.MenuItem3, Me.mnuFileExit})
        Me.mnuFile.Text = "File"
        '
        'mnuFileSetup
        '
        Me.mnuFileSetup.Index = 0
        Me.mnuFileSetup.Text = "Print Setup"
        '
        'mnuFilePreview
        '
        Me.mnuFilePreview.Index = 1
        Me.mnuFilePreview.Text = "Print Preview"
        '
        'mnuFilePrint
        '
        Me.mnuFilePrint.Index = 2
        Me.mnuFilePrint.Text = "Print"
        '
        'MenuItem3
        '
        Me.MenuItem3.Index = 3
        Me.MenuItem3.Text = "-"
        '
        'mnuFileExit
        '
        Me.mnuFileExit.Index = 4
        Me.mnuFileExit.Text = "Exit"
        '
        'mnuOptions
        '
        Me.mnuOptions.Index = 1
        Me.mnuOptions.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuOptionsTxt, Me.mnuOptionsHtm, Me.mnuOptionsXml, Me.MenuItem8, Me.mnuOptionsCustom, Me.MenuItem1, Me.mnuOptionsDat, Me.mnuOptionsReadXml})
        Me.mnuOptions.Text = "Options"
        '
        'mnuOptionsTxt
        '
        Me.mnuOptionsTxt.Index = 0
        Me.mnuOptionsTxt.Text = "Make .txt"
        '
        'mnuOptionsHtm
        '
        Me.mnuOptionsHtm.Index = 1
        Me.mnuOptionsHtm.Text = "Make .htm"
        '
        'mnuOptionsXml
        '
        Me.mnuOptionsXml.Index = 2
        Me.mnuOptionsXml.Text = "Write Xml file (all films)"
        '
        'MenuItem8
        '
        Me.MenuItem8.Index = 3
        Me.MenuItem8.Text = "-"
        '
        'mnuOptionsCustom
        '
        Me.mnuOptionsCustom.Index = 4
        Me.mnuOptionsCustom.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuOptionsCustomGenre, Me.mnuOptionsCustomRating, Me.mnuOptionsCustomSubTitle})
        Me.mnuOptionsCustom.Text = "Customize type's"
        '
        'mnuOptionsCustomGenre
        '
        Me.mnuOptionsCustomGenre.Index = 0
        Me.mnuOptionsCustomGenre.Text = "Genre"
        '
        'mnuOptionsCustomRating
        '
        Me.mnuOptionsCustomRating.Index = 1
        Me.mnuOptionsCustomRating.Text = "Rating"
        '
        'mnuOptionsCustomSubTitle
        '
        Me.mnuOptionsCustomSubTitle.Index = 2
        Me.mnuOptionsCustomSubTitle.Text = "SubTitle"
        '
        'MenuItem1
        '
        Me.MenuItem1.Index = 5
        Me.MenuItem1.Text = "-"
        '
        'mnuOptionsDat
        '
        Me.mnuOptionsDat.Index = 6
        Me.mnuOptionsDat.Text = "Import .dat (VDS)"
        '
        'mnuOptionsReadXml
        '
        Me.mnuOptionsReadXml.Index = 7
        Me.mnuOptionsReadXml.Text = "Read Xml file"
        '
        'mnuHelp
        '
        Me.mnuHelp.Index = 2
        Me.mnuHelp.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuHelphelp, Me.mnuHelpAbout, Me.MenuItem4, Me.mnuHelpWebsite, Me.mnuHelpCom, Me.MenuContact, Me.MenuItem2, Me.mnuDonate})
        Me.mnuHelp.Text = "Help"
        '
        'mnuHelphelp
        '
        Me.mnuHelphelp.Index = 0
        Me.mnuHelphelp.Text = "Help"
        '
        'mnuHelpAbout
        '
        Me.mnuHelpAbout.Index = 1
        Me.mnuHelpAbout.Text = "About"
        '
        'MenuItem4
        '
        Me.MenuItem4.Index = 2
        Me.MenuItem4.Text = "-"
        '
        'mnuHelpWebsite
        '
        Me.mnuHelpWebsite.Index = 3
        Me.mnuHelpWebsite.Text = "Check here for latest version's!"
        '
        'mnuHelpCom
        '
        Me.mnuHelpCom.Index = 4
        Me.mnuHelpCom.Text = "Comment/Request/Report Bug"
        '
        'MenuContact
        '
        Me.MenuContact.Index = 5
        Me.MenuContact.Text = "Contact author"
        '
        'MenuItem2
        '
        Me.MenuItem2.Index = 6
        Me.MenuItem2.Text = "-"
        '
        'mnuDonate
        '
        Me.mnuDonate.Index = 7
        Me.mnuDonate.Text = "Donate freely"
        '
        'sfdTxt
        '
        Me.sfdTxt.FileName = "doc1"
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Location = New System.Drawing.Point(297, 17)
        Me.PrintPreviewDialog1.MaximumSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Opacity = 1.0!
        Me.PrintPreviewDialog1.TransparencyKey = System.Drawing.Color.Empty
        Me.PrintPreviewDialog1.Visible = False
        '
        'btnDeleteRow
        '
        Me.btnDeleteRow.BackColor = System.Drawing.Color.AliceBlue
        Me.btnDeleteRow.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteRow.ForeColor = System.Drawing.Color.Purple
        Me.btnDeleteRow.Location = New System.Drawing.Point(528, 112)
        Me.btnDeleteRow.Name = "btnDeleteRow"
        Me.btnDeleteRow.Size = New System.Drawing.Size(80, 32)
        Me.btnDeleteRow.TabIndex = 10
        Me.btnDeleteRow.Text = "Delete"
        '
        'btnNewFilm
        '
        Me.btnNewFilm.BackColor = System.Drawing.Color.AliceBlue
        Me.btnNewFilm.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewFilm.ForeColor = System.Drawing.Color.Purple
        Me.btnNewFilm.Location = New System.Drawing.Point(528, 48)
        Me.btnNewFilm.Name = "btnNewFilm"
        Me.btnNewFilm.Size = New System.Drawing.Size(80, 32)
        Me.btnNewFilm.TabIndex = 11
        Me.btnNewFilm.Text = "New"
        '
        'lblCountPrint
        '
        Me.lblCountPrint.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblCountPrint.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblCountPrint.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCountPrint.Location = New System.Drawing.Point(440, 8)
        Me.lblCountPrint.Name = "lblCountPrint"
        Me.lblCountPrint.Size = New System.Drawing.Size(56, 24)
        Me.lblCountPrint.TabIndex = 13
        Me.lblCountPrint.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnEdit
        '
        Me.btnEdit.BackColor = System.Drawing.Color.AliceBlue
        Me.btnEdit.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEdit.ForeColor = System.Drawing.Color.Purple
        Me.btnEdit.Location = New System.Drawing.Point(528, 80)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(80, 32)
        Me.btnEdit.TabIndex = 14
        Me.btnEdit.Text = "Edit"
        '
        'sfdHtm
        '
        Me.sfdHtm.FileName = "doc1"
        '
        'daTitles
        '
        Me.daTitles.DeleteCommand = Me.OleDbDeleteCommand1
        Me.daTitles.InsertCommand = Me.OleDbInsertCommand1
        Me.daTitles.SelectCommand = Me.OleDbSelectCommand1
        Me.daTitles.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Titles", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("IDTitle", "IDTitle"), New System.Data.Common.DataColumnMapping("Title", "Title"), New System.Data.Common.DataColumnMapping("Genre", "Genre"), New System.Data.Common.DataColumnMapping("Rating", "Rating")})})
        Me.daTitles.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM Titles WHERE (IDTitle = ?) AND (Genre = ? OR ? IS NULL AND Genre IS NULL) AND (Rating = ? OR ? IS NULL AND Rating IS NULL) AND (Title = ? OR ? IS NULL AND Title IS NULL)"
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_IDTitle", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IDTitle", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Genre", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Genre", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Genre1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Genre", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Rating", System.Data.OleDb.OleDbType.VarWChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rating", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Rating1", System.Data.OleDb.OleDbType.VarWChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rating", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Title", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Title", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Title1", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Title", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Password="""";User ID=Admin;Data Source=VideoDat.mdb;Mode=ReadWrite;Extended Properties="""";Jet OLEDB:System database="""";Jet OLEDB:Registry Path="""";Jet OLEDB:Database Password="""";Jet OLEDB:Engine Type=5;Jet OLEDB:Database Locking Mode=1;Jet OLEDB:Global Partial Bulk Ops=2;Jet OLEDB:Global Bulk Transactions=1;Jet OLEDB:New Database Password="""";Jet OLEDB:Create System Database=False;Jet OLEDB:Encrypt Database=False;Jet OLEDB:Don't Copy Locale on Compact=False;Jet OLEDB:Compact Without Replica Repair=False;Jet OLEDB:SFP=False"
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO Titles(IDTitle, Title, Genre, Rating) VALUES (?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("IDTitle", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IDTitle", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Title", System.Data.OleDb.OleDbType.VarWChar, 60, "Title"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Genre", System.Data.OleDb.OleDbType.VarWChar, 12, "Genre"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Rating", System.Data.OleDb.OleDbType.VarWChar, 5, "Rating"))
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT IDTitle, Title, Genre, Rating FROM Titles"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE Titles SET IDTitle = ?, Title = ?, Genre = ?, Rating = ? WHERE (IDTitle = ?) AND (Genre = ? OR ? IS NULL AND Genre IS NULL) AND (Rating = ? OR ? IS NULL AND Rating IS NULL) AND (Title = ? OR ? IS NULL AND Title IS NULL)"
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("IDTitle", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IDTitle", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Title", System.Data.OleDb.OleDbType.VarWChar, 60, "Title"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Genre", System.Data.OleDb.OleDbType.VarWChar, 12, "Genre"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Rating", System.Data.OleDb.OleDbType.VarWChar, 5, "Rating"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_IDTitle", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IDTitle", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Genre", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Genre", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Genre1", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Genre", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Rating", System.Data.OleDb.OleDbType.VarWChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rating", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Rating1", System.Data.OleDb.OleDbType.VarWChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rating", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Title", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Title", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Title1", System.Data.OleDb.OleDbType.VarWChar, 60, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Title", System.Data.DataRowVersion.Original, Nothing))
        '
        'daMedia
        '
        Me.daMedia.DeleteCommand = Me.OleDbDeleteCommand2
        Me.daMedia.InsertCommand = Me.OleDbInsertCommand2
        Me.daMedia.SelectCommand = Me.OleDbSelectCommand2
        Me.daMedia.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Media", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("IDMedia", "IDMedia"), New System.Data.Common.DataColumnMapping("IDTitle", "IDTitle"), New System.Data.Common.DataColumnMapping("Media", "Media"), New System.Data.Common.DataColumnMapping("Items", "Items"), New System.Data.Common.DataColumnMapping("SubTitle", "SubTitle")})})
        Me.daMedia.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'OleDbDeleteCommand2
        '
        Me.OleDbDeleteCommand2.CommandText = "DELETE FROM Media WHERE (IDMedia = ?) AND (Items = ? OR ? IS NULL AND Items IS NULL) AND (Media = ? OR ? IS NULL AND Media IS NULL) AND (SubTitle = ? OR ? IS NULL AND SubTitle IS NULL)"
        Me.OleDbDeleteCommand2.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_IDMedia", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IDMedia", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Items", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Items", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Items1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Items", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Media", System.Data.OleDb.OleDbType.VarWChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Media", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Media1", System.Data.OleDb.OleDbType.VarWChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Media", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SubTitle", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SubTitle", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SubTitle1", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SubTitle", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand2
        '
        Me.OleDbInsertCommand2.CommandText = "INSERT INTO Media(IDMedia, IDTitle, Media, Items, SubTitle) VALUES (?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand2.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("IDMedia", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IDMedia", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("IDTitle", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IDTitle", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Media", System.Data.OleDb.OleDbType.VarWChar, 5, "Media"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Items", System.Data.OleDb.OleDbType.VarWChar, 2, "Items"))
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("SubTitle", System.Data.OleDb.OleDbType.VarWChar, 6, "SubTitle"))
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT IDMedia, IDTitle, Media, Items, SubTitle FROM Media"
        Me.OleDbSelectCommand2.Connection = Me.OleDbConnection1
        '
        'OleDbUpdateCommand2
        '
        Me.OleDbUpdateCommand2.CommandText = "UPDATE Media SET IDMedia = ?, IDTitle = ?, Media = ?, Items = ?, SubTitle = ? WHERE (IDMedia = ?) AND (Items = ? OR ? IS NULL AND Items IS NULL) AND (Media = ? OR ? IS NULL AND Media IS NULL) AND (SubTitle = ? OR ? IS NULL AND SubTitle IS NULL)"
        Me.OleDbUpdateCommand2.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("IDMedia", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IDMedia", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("IDTitle", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IDTitle", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Media", System.Data.OleDb.OleDbType.VarWChar, 5, "Media"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Items", System.Data.OleDb.OleDbType.VarWChar, 2, "Items"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("SubTitle", System.Data.OleDb.OleDbType.VarWChar, 6, "SubTitle"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_IDMedia", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IDMedia", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Items", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Items", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Items1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Items", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Media", System.Data.OleDb.OleDbType.VarWChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Media", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Media1", System.Data.OleDb.OleDbType.VarWChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Media", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SubTitle", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SubTitle", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SubTitle1", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SubTitle", System.Data.DataRowVersion.Original, Nothing))
        '
        'DsVideo
        '
        Me.DsVideo.DataSetName = "dsType"
        Me.DsVideo.Locale = New System.Globalization.CultureInfo("nl-NL")
        Me.DsVideo.Namespace = "http://www.tempuri.org/dsType.xsd"
        '
        'sfdXml
        '
        Me.sfdXml.FileName = "doc1"
        '
        'btnSearch
        '
        Me.btnSearch.BackColor = System.Drawing.Color.AliceBlue
        Me.btnSearch.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.ForeColor = System.Drawing.Color.Purple
        Me.btnSearch.Location = New System.Drawing.Point(528, 144)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(80, 32)
        Me.btnSearch.TabIndex = 17
        Me.btnSearch.Text = "Search"
        '
        'btnInfo
        '
        Me.btnInfo.BackColor = System.Drawing.Color.AliceBlue
        Me.btnInfo.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInfo.ForeColor = System.Drawing.Color.Purple
        Me.btnInfo.Location = New System.Drawing.Point(528, 176)
        Me.btnInfo.Name = "btnInfo"
        Me.btnInfo.Size = New System.Drawing.Size(80, 32)
        Me.btnInfo.TabIndex = 19
        Me.btnInfo.Text = "Info"
        '
        'daInfo
        '
        Me.daInfo.DeleteCommand = Me.OleDbDeleteCommand3
        Me.daInfo.InsertCommand = Me.OleDbInsertCommand3
        Me.daInfo.SelectCommand = Me.OleDbSelectCommand3
        Me.daInfo.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Info", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("IDTitle", "IDTitle"), New System.Data.Common.DataColumnMapping("Imdb", "Imdb"), New System.Data.Common.DataColumnMapping("Director", "Director"), New System.Data.Common.DataColumnMapping("Author", "Author"), New System.Data.Common.DataColumnMapping("ScreenWriter", "ScreenWriter"), New System.Data.Common.DataColumnMapping("Main Actor one", "Main Actor one"), New System.Data.Common.DataColumnMapping("Main Actor two", "Main Actor two"), New System.Data.Common.DataColumnMapping("Main Actor three", "Main Actor three"), New System.Data.Common.DataColumnMapping("Length", "Length")})})
        Me.daInfo.UpdateCommand = Me.OleDbUpdateCommand3
        '
        'OleDbDeleteCommand3
        '
        Me.OleDbDeleteCommand3.CommandText = "DELETE FROM Info WHERE (IDTitle = ?) AND (Author = ? OR ? IS NULL AND Author IS NULL) AND (Director = ? OR ? IS NULL AND Director IS NULL) AND (Imdb = ? OR ? IS NULL AND Imdb IS NULL) AND (Length = ? OR ? IS NULL AND Length IS NULL) AND ([Main Actor one] = ? OR ? IS NULL AND [Main Actor one] IS NULL) AND ([Main Actor three] = ? OR ? IS NULL AND [Main Actor three] IS NULL) AND ([Main Actor two] = ? OR ? IS NULL AND [Main Actor two] IS NULL) AND (ScreenWriter = ? OR ? IS NULL AND ScreenWriter IS NULL)"
        Me.OleDbDeleteCommand3.Connection = Me.OleDbConnection2
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_IDTitle", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IDTitle", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Author", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Author", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Author1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Author", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Imdb", System.Data.OleDb.OleDbType.VarWChar, 7, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Imdb", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Imdb1", System.Data.OleDb.OleDbType.VarWChar, 7, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Imdb", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Length", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Length", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Length1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Length", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Main_Actor_one", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Main Actor one", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Main_Actor_one1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Main Actor one", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Main_Actor_three", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Main Actor three", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Main_Actor_three1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Main Actor three", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Main_Actor_two", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Main Actor two", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Main_Actor_two1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Main Actor two", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ScreenWriter", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ScreenWriter", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ScreenWriter1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ScreenWriter", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbConnection2
        '
        Me.OleDbConnection2.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Password="""";User ID=Admin;Data Source=VideoDat.mdb;Mode=Share Deny None;Extended Properties="""";Jet OLEDB:System database="""";Jet OLEDB:Registry Path="""";Jet OLEDB:Database Password="""";Jet OLEDB:Engine Type=5;Jet OLEDB:Database Locking Mode=0;Jet OLEDB:Global Partial Bulk Ops=2;Jet OLEDB:Global Bulk Transactions=1;Jet OLEDB:New Database Password="""";Jet OLEDB:Create System Database=False;Jet OLEDB:Encrypt Database=False;Jet OLEDB:Don't Copy Locale on Compact=False;Jet OLEDB:Compact Without Replica Repair=False;Jet OLEDB:SFP=False"
        '
        'OleDbInsertCommand3
        '
        Me.OleDbInsertCommand3.CommandText = "INSERT INTO Info(IDTitle, Imdb, Director, Author, ScreenWriter, [Main Actor one], [Main Actor two], [Main Actor three], Length) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand3.Connection = Me.OleDbConnection2
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("IDTitle", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IDTitle", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Imdb", System.Data.OleDb.OleDbType.VarWChar, 7, "Imdb"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Director", System.Data.OleDb.OleDbType.VarWChar, 50, "Director"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Author", System.Data.OleDb.OleDbType.VarWChar, 50, "Author"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ScreenWriter", System.Data.OleDb.OleDbType.VarWChar, 50, "ScreenWriter"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Main_Actor_one", System.Data.OleDb.OleDbType.VarWChar, 50, "Main Actor one"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Main_Actor_two", System.Data.OleDb.OleDbType.VarWChar, 50, "Main Actor two"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Main_Actor_three", System.Data.OleDb.OleDbType.VarWChar, 50, "Main Actor three"))
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Length", System.Data.OleDb.OleDbType.VarWChar, 50, "Length"))
        '
        'OleDbSelectCommand3
        '
        Me.OleDbSelectCommand3.CommandText = "SELECT IDTitle, Imdb, Director, Author, ScreenWriter, [Main Actor one], [Main Actor two], [Main Actor three], Length FROM Info"
        Me.OleDbSelectCommand3.Connection = Me.OleDbConnection2
        '
        'OleDbUpdateCommand3
        '
        Me.OleDbUpdateCommand3.CommandText = "UPDATE Info SET IDTitle = ?, Imdb = ?, Director = ?, Author = ?, ScreenWriter = ?, [Main Actor one] = ?, [Main Actor two] = ?, [Main Actor three] = ?, Length = ? WHERE (IDTitle = ?) AND (Author = ? OR ? IS NULL AND Author IS NULL) AND (Director = ? OR ? IS NULL AND Director IS NULL) AND (Imdb = ? OR ? IS NULL AND Imdb IS NULL) AND (Length = ? OR ? IS NULL AND Length IS NULL) AND ([Main Actor one] = ? OR ? IS NULL AND [Main Actor one] IS NULL) AND ([Main Actor three] = ? OR ? IS NULL AND [Main Actor three] IS NULL) AND ([Main Actor two] = ? OR ? IS NULL AND [Main Actor two] IS NULL) AND (ScreenWriter = ? OR ? IS NULL AND ScreenWriter IS NULL)"
        Me.OleDbUpdateCommand3.Connection = Me.OleDbConnection2
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("IDTitle", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IDTitle", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Imdb", System.Data.OleDb.OleDbType.VarWChar, 7, "Imdb"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Director", System.Data.OleDb.OleDbType.VarWChar, 50, "Director"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Author", System.Data.OleDb.OleDbType.VarWChar, 50, "Author"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("ScreenWriter", System.Data.OleDb.OleDbType.VarWChar, 50, "ScreenWriter"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Main_Actor_one", System.Data.OleDb.OleDbType.VarWChar, 50, "Main Actor one"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Main_Actor_two", System.Data.OleDb.OleDbType.VarWChar, 50, "Main Actor two"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Main_Actor_three", System.Data.OleDb.OleDbType.VarWChar, 50, "Main Actor three"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Length", System.Data.OleDb.OleDbType.VarWChar, 50, "Length"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_IDTitle", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IDTitle", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Author", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Author", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Author1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Author", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Imdb", System.Data.OleDb.OleDbType.VarWChar, 7, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Imdb", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Imdb1", System.Data.OleDb.OleDbType.VarWChar, 7, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Imdb", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Length", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Length", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Length1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Length", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Main_Actor_one", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Main Actor one", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Main_Actor_one1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Main Actor one", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Main_Actor_three", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Main Actor three", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Main_Actor_three1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Main Actor three", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Main_Actor_two", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Main Actor two", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Main_Actor_two1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Main Actor two", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ScreenWriter", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ScreenWriter", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ScreenWriter1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ScreenWriter", System.Data.DataRowVersion.Original, Nothing))
        '
        'DsInfo1
        '
        Me.DsInfo1.DataSetName = "dsInfo"
        Me.DsInfo1.Locale = New System.Globalization.CultureInfo("nl-NL")
        Me.DsInfo1.Namespace = "http://www.tempuri.org/dsInfo.xsd"
        '
        'btnFilter
        '
        Me.btnFilter.BackColor = System.Drawing.Color.AliceBlue
        Me.btnFilter.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFilter.ForeColor = System.Drawing.Color.Purple
        Me.btnFilter.Location = New System.Drawing.Point(528, 208)
        Me.btnFilter.Name = "btnFilter"
        Me.btnFilter.Size = New System.Drawing.Size(80, 32)
        Me.btnFilter.TabIndex = 20
        Me.btnFilter.Text = "Filter"
        '
        'lblFilter
        '
        Me.lblFilter.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblFilter.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFilter.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFilter.Location = New System.Drawing.Point(400, 272)
        Me.lblFilter.Name = "lblFilter"
        Me.lblFilter.Size = New System.Drawing.Size(104, 24)
        Me.lblFilter.TabIndex = 21
        Me.lblFilter.Text = "Filter not set"
        Me.lblFilter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnReport
        '
        Me.btnReport.BackColor = System.Drawing.Color.AliceBlue
        Me.btnReport.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReport.ForeColor = System.Drawing.Color.Purple
        Me.btnReport.Location = New System.Drawing.Point(528, 240)
        Me.btnReport.Name = "btnReport"
        Me.btnReport.Size = New System.Drawing.Size(80, 32)
        Me.btnReport.TabIndex = 22
        Me.btnReport.Text = "Report"
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(648, 395)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnReport, Me.lblFilter, Me.btnFilter, Me.btnInfo, Me.btnSearch, Me.btnEdit, Me.lblCountPrint, Me.btnNewFilm, Me.btnDeleteRow, Me.btnUpdate, Me.btnExit, Me.dgMedia, Me.dgTitles})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.MainMenu1
        Me.Name = "Form1"
        Me.Text = "VideoBase 1.6 (by JD)"
        CType(Me.dgTitles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgMedia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsVideo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
