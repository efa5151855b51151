Partial Class newFilm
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

    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents chkCam As System.Windows.Forms.CheckBox
    Friend WithEvents chkDivX As System.Windows.Forms.CheckBox
    Friend WithEvents chkDVD As System.Windows.Forms.CheckBox
    Friend WithEvents chkSVCD As System.Windows.Forms.CheckBox
    Friend WithEvents chkVCD As System.Windows.Forms.CheckBox
    Friend WithEvents chkVHS As System.Windows.Forms.CheckBox
    Friend WithEvents lblItem As System.Windows.Forms.Label
    Friend WithEvents btnReady As System.Windows.Forms.Button
    Friend WithEvents btnClear As System.Windows.Forms.Button
    Friend WithEvents cmbGenre As System.Windows.Forms.ComboBox
    Friend WithEvents dstype11 As System.Data.DataSet
    Friend WithEvents cmbRating As System.Windows.Forms.ComboBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents cmbItemCam As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSubCam As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSubDivX As System.Windows.Forms.ComboBox
    Friend WithEvents lblSubTitle As System.Windows.Forms.Label
    Friend WithEvents cmbSubSVCD As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSubVCD As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSubVHS As System.Windows.Forms.ComboBox
    Friend WithEvents cmbItemDivX As System.Windows.Forms.ComboBox
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents cmbItemDVD As System.Windows.Forms.ComboBox
    Friend WithEvents cmbItemSVCD As System.Windows.Forms.ComboBox
    Friend WithEvents cmbItemVCD As System.Windows.Forms.ComboBox
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents cmbItemVHS As System.Windows.Forms.ComboBox
    Friend WithEvents cmbSubDVD As System.Windows.Forms.ComboBox
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents daGenreType As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents daItemType As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents daRatingType As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents daSubtitleType As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents txtTitle As System.Windows.Forms.TextBox
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents DsType1 As VideoBaseTwo.dsType
    Friend WithEvents chkDVDR As System.Windows.Forms.CheckBox
    Friend WithEvents cmbSubDVDR As System.Windows.Forms.ComboBox
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents cmbItemDVDR As System.Windows.Forms.ComboBox
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents lblGenre As System.Windows.Forms.Label
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents lblRating As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lblTitleHead As System.Windows.Forms.Label
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resourceManager As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(newFilm))
        Me.lblTitleHead = New System.Windows.Forms.Label
        Me.lblTitle = New System.Windows.Forms.Label
        Me.lblRating = New System.Windows.Forms.Label
        Me.lblGenre = New System.Windows.Forms.Label
        Me.chkCam = New System.Windows.Forms.CheckBox
        Me.chkDivX = New System.Windows.Forms.CheckBox
        Me.chkDVD = New System.Windows.Forms.CheckBox
        Me.chkSVCD = New System.Windows.Forms.CheckBox
        Me.chkVCD = New System.Windows.Forms.CheckBox
        Me.chkVHS = New System.Windows.Forms.CheckBox
        Me.lblSubTitle = New System.Windows.Forms.Label
        Me.lblItem = New System.Windows.Forms.Label
        Me.txtTitle = New System.Windows.Forms.TextBox
        Me.btnReady = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.btnClear = New System.Windows.Forms.Button
        Me.cmbGenre = New System.Windows.Forms.ComboBox
        Me.cmbRating = New System.Windows.Forms.ComboBox
        Me.cmbItemCam = New System.Windows.Forms.ComboBox
        Me.cmbSubCam = New System.Windows.Forms.ComboBox
        Me.cmbSubDivX = New System.Windows.Forms.ComboBox
        Me.cmbSubSVCD = New System.Windows.Forms.ComboBox
        Me.cmbSubVCD = New System.Windows.Forms.ComboBox
        Me.cmbSubVHS = New System.Windows.Forms.ComboBox
        Me.cmbItemDivX = New System.Windows.Forms.ComboBox
        Me.cmbItemDVD = New System.Windows.Forms.ComboBox
        Me.cmbItemSVCD = New System.Windows.Forms.ComboBox
        Me.cmbItemVCD = New System.Windows.Forms.ComboBox
        Me.cmbItemVHS = New System.Windows.Forms.ComboBox
        Me.cmbSubDVD = New System.Windows.Forms.ComboBox
        Me.btnNext = New System.Windows.Forms.Button
        Me.daGenreType = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.daItemType = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand
        Me.daRatingType = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand
        Me.daSubtitleType = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand4 = New System.Data.OleDb.OleDbCommand
        Me.DsType1 = New VideoBaseTwo.dsType
        Me.chkDVDR = New System.Windows.Forms.CheckBox
        Me.cmbSubDVDR = New System.Windows.Forms.ComboBox
        Me.cmbItemDVDR = New System.Windows.Forms.ComboBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.DsType1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitleHead
        '
        Me.lblTitleHead.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblTitleHead.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTitleHead.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleHead.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.lblTitleHead.Location = New System.Drawing.Point(72, 8)
        Me.lblTitleHead.Name = "lblTitleHead"
        Me.lblTitleHead.Size = New System.Drawing.Size(256, 32)
        Me.lblTitleHead.TabIndex = 0
        Me.lblTitleHead.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.White
        Me.lblTitle.Location = New System.Drawing.Point(16, 64)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(88, 24)
        Me.lblTitle.TabIndex = 1
        Me.lblTitle.Text = "Title :"
        '
        'lblRating
        '
        Me.lblRating.BackColor = System.Drawing.Color.Transparent
        Me.lblRating.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRating.ForeColor = System.Drawing.Color.White
        Me.lblRating.Location = New System.Drawing.Point(16, 96)
        Me.lblRating.Name = "lblRating"
        Me.lblRating.Size = New System.Drawing.Size(96, 24)
        Me.lblRating.TabIndex = 2
        Me.lblRating.Text = "Rating :"
        '
        'lblGenre
        '
        Me.lblGenre.BackColor = System.Drawing.Color.Transparent
        Me.lblGenre.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGenre.ForeColor = System.Drawing.Color.White
        Me.lblGenre.Location = New System.Drawing.Point(216, 96)
        Me.lblGenre.Name = "lblGenre"
        Me.lblGenre.Size = New System.Drawing.Size(56, 24)
        Me.lblGenre.TabIndex = 3
        Me.lblGenre.Text = "Genre :"
        '
        'chkCam
        '
        Me.chkCam.BackColor = System.Drawing.Color.Transparent
        Me.chkCam.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkCam.ForeColor = System.Drawing.Color.White
        Me.chkCam.Location = New System.Drawing.Point(16, 168)
        Me.chkCam.Name = "chkCam"
        Me.chkCam.TabIndex = 4
        Me.chkCam.Tag = ""
        Me.chkCam.Text = "Cam"
        '
        'chkDivX
        '
        Me.chkDivX.BackColor = System.Drawing.Color.Transparent
        Me.chkDivX.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDivX.ForeColor = System.Drawing.Color.White
        Me.chkDivX.Location = New System.Drawing.Point(16, 200)
        Me.chkDivX.Name = "chkDivX"
        Me.chkDivX.TabIndex = 7
        Me.chkDivX.Tag = ""
        Me.chkDivX.Text = "DivX"
        '
        'chkDVD
        '
        Me.chkDVD.BackColor = System.Drawing.Color.Transparent
        Me.chkDVD.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDVD.ForeColor = System.Drawing.Color.White
        Me.chkDVD.Location = New System.Drawing.Point(16, 232)
        Me.chkDVD.Name = "chkDVD"
        Me.chkDVD.TabIndex = 10
        Me.chkDVD.Tag = ""
        Me.chkDVD.Text = "DVD"
        '
        'chkSVCD
        '
        Me.chkSVCD.BackColor = System.Drawing.Color.Transparent
        Me.chkSVCD.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkSVCD.ForeColor = System.Drawing.Color.White
        Me.chkSVCD.Location = New System.Drawing.Point(16, 264)
        Me.chkSVCD.Name = "chkSVCD"
        Me.chkSVCD.TabIndex = 13
        Me.chkSVCD.Tag = ""
        Me.chkSVCD.Text = "SVCD"
        '
        'chkVCD
        '
        Me.chkVCD.BackColor = System.Drawing.Color.Transparent
        Me.chkVCD.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkVCD.ForeColor = System.Drawing.Color.White
        Me.chkVCD.Location = New System.Drawing.Point(16, 296)
        Me.chkVCD.Name = "chkVCD"
        Me.chkVCD.TabIndex = 16
        Me.chkVCD.Tag = ""
        Me.chkVCD.Text = "VCD"
        '
        'chkVHS
        '
        Me.chkVHS.BackColor = System.Drawing.Color.Transparent
        Me.chkVHS.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkVHS.ForeColor = System.Drawing.Color.White
        Me.chkVHS.Location = New System.Drawing.Point(16, 328)
        Me.chkVHS.Name = "chkVHS"
        Me.chkVHS.TabIndex = 19
        Me.chkVHS.Tag = ""
        Me.chkVHS.Text = "VHS"
        '
        'lblSubTitle
        '
        Me.lblSubTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblSubTitle.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubTitle.ForeColor = System.Drawing.Color.White
        Me.lblSubTitle.Location = New System.Drawing.Point(144, 144)
        Me.lblSubTitle.Name = "lblSubTitle"
        Me.lblSubTitle.Size = New System.Drawing.Size(96, 16)
        Me.lblSubTitle.TabIndex = 10
        Me.lblSubTitle.Text = "SubTitle :"
        '
        'lblItem
        '
        Me.lblItem.BackColor = System.Drawing.Color.Transparent
        Me.lblItem.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblItem.ForeColor = System.Drawing.Color.White
        Me.lblItem.Location = New System.Drawing.Point(280, 144)
        Me.lblItem.Name = "lblItem"
        Me.lblItem.Size = New System.Drawing.Size(112, 16)
        Me.lblItem.TabIndex = 11
        Me.lblItem.Text = "Item's :"
        '
        'txtTitle
        '
        Me.txtTitle.Location = New System.Drawing.Point(120, 64)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Size = New System.Drawing.Size(264, 20)
        Me.txtTitle.TabIndex = 1
        Me.txtTitle.Tag = "clear"
        Me.txtTitle.Text = ""
        '
        'btnReady
        '
        Me.btnReady.BackColor = System.Drawing.Color.AliceBlue
        Me.btnReady.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReady.ForeColor = System.Drawing.Color.Purple
        Me.btnReady.Location = New System.Drawing.Point(208, 408)
        Me.btnReady.Name = "btnReady"
        Me.btnReady.Size = New System.Drawing.Size(80, 32)
        Me.btnReady.TabIndex = 23
        Me.btnReady.Text = "Ready"
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.AliceBlue
        Me.btnCancel.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.Purple
        Me.btnCancel.Location = New System.Drawing.Point(112, 408)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(72, 32)
        Me.btnCancel.TabIndex = 24
        Me.btnCancel.Text = "Cancel"
        '
        'btnClear
        '
        Me.btnClear.BackColor = System.Drawing.Color.AliceBlue
        Me.btnClear.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnClear.ForeColor = System.Drawing.Color.Purple
        Me.btnClear.Location = New System.Drawing.Point(16, 408)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(72, 32)
        Me.btnClear.TabIndex = 25
        Me.btnClear.Text = "Clear"
        '
        'cmbGenre
        '
        Me.cmbGenre.Location = New System.Drawing.Point(280, 96)
        Me.cmbGenre.Name = "cmbGenre"
        Me.cmbGenre.Size = New System.Drawing.Size(104, 21)
        Me.cmbGenre.TabIndex = 3
        Me.cmbGenre.Tag = "clear"
        '
        'cmbRating
        '
        Me.cmbRating.Location = New System.Drawing.Point(120, 96)
        Me.cmbRating.Name = "cmbRating"
        Me.cmbRating.Size = New System.Drawing.Size(80, 21)
        Me.cmbRating.TabIndex = 2
        Me.cmbRating.Tag = "clear"
        '
        'cmbItemCam
        '
        Me.cmbItemCam.Location = New System.Drawing.Point(280, 168)
        Me.cmbItemCam.Name = "cmbItemCam"
        Me.cmbItemCam.Size = New System.Drawing.Size(48, 21)
        Me.cmbItemCam.TabIndex = 6
        Me.cmbItemCam.Tag = "clear"
        '
        'cmbSubCam
        '
        Me.cmbSubCam.ItemHeight = 13
        Me.cmbSubCam.Location = New System.Drawing.Point(144, 168)
        Me.cmbSubCam.Name = "cmbSubCam"
        Me.cmbSubCam.Size = New System.Drawing.Size(96, 21)
        Me.cmbSubCam.TabIndex = 5
        Me.cmbSubCam.Tag = "clear"
        '
        'cmbSubDivX
        '
        Me.cmbSubDivX.ItemHeight = 13
        Me.cmbSubDivX.Location = New System.Drawing.Point(144, 201)
        Me.cmbSubDivX.Name = "cmbSubDivX"
        Me.cmbSubDivX.Size = New System.Drawing.Size(96, 21)
        Me.cmbSubDivX.TabIndex = 8
        Me.cmbSubDivX.Tag = "clear"
        '
        'cmbSubSVCD
        '
        Me.cmbSubSVCD.ItemHeight = 13
        Me.cmbSubSVCD.Location = New System.Drawing.Point(144, 264)
        Me.cmbSubSVCD.Name = "cmbSubSVCD"
        Me.cmbSubSVCD.Size = New System.Drawing.Size(96, 21)
        Me.cmbSubSVCD.TabIndex = 14
        Me.cmbSubSVCD.Tag = "clear"
        '
        'cmbSubVCD
        '
        Me.cmbSubVCD.ItemHeight = 13
        Me.cmbSubVCD.Location = New System.Drawing.Point(144, 296)
        Me.cmbSubVCD.Name = "cmbSubVCD"
        Me.cmbSubVCD.Size = New System.Drawing.Size(96, 21)
        Me.cmbSubVCD.TabIndex = 17
        Me.cmbSubVCD.Tag = "clear"
        '
        'cmbSubVHS
        '
        Me.cmbSubVHS.ItemHeight = 13
        Me.cmbSubVHS.Location = New System.Drawing.Point(144, 328)
        Me.cmbSubVHS.Name = "cmbSubVHS"
        Me.cmbSubVHS.Size = New System.Drawing.Size(96, 21)
        Me.cmbSubVHS.TabIndex = 20
        Me.cmbSubVHS.Tag = "clear"
        '
        'cmbItemDivX
        '
        Me.cmbItemDivX.Location = New System.Drawing.Point(280, 201)
        Me.cmbItemDivX.Name = "cmbItemDivX"
        Me.cmbItemDivX.Size = New System.Drawing.Size(48, 21)
        Me.cmbItemDivX.TabIndex = 9
        Me.cmbItemDivX.Tag = "clear"
        '
        'cmbItemDVD
        '
        Me.cmbItemDVD.Location = New System.Drawing.Point(280, 232)
        Me.cmbItemDVD.Name = "cmbItemDVD"
        Me.cmbItemDVD.Size = New System.Drawing.Size(48, 21)
        Me.cmbItemDVD.TabIndex = 12
        Me.cmbItemDVD.Tag = "clear"
        '
        'cmbItemSVCD
        '
        Me.cmbItemSVCD.Location = New System.Drawing.Point(280, 264)
        Me.cmbItemSVCD.Name = "cmbItemSVCD"
        Me.cmbItemSVCD.Size = New System.Drawing.Size(48, 21)
        Me.cmbItemSVCD.TabIndex = 15
        Me.cmbItemSVCD.Tag = "clear"
        '
        'cmbItemVCD
        '
        Me.cmbItemVCD.Location = New System.Drawing.Point(280, 296)
        Me.cmbItemVCD.Name = "cmbItemVCD"
        Me.cmbItemVCD.Size = New System.Drawing.Size(48, 21)
        Me.cmbItemVCD.TabIndex = 18
        Me.cmbItemVCD.Tag = "clear"
        '
        'cmbItemVHS
        '
        Me.cmbItemVHS.Location = New System.Drawing.Point(280, 328)
        Me.cmbItemVHS.Name = "cmbItemVHS"
        Me.cmbItemVHS.Size = New System.Drawing.Size(48, 21)
        Me.cmbItemVHS.TabIndex = 21
        Me.cmbItemVHS.Tag = "clear"
        '
        'cmbSubDVD
        '
        Me.cmbSubDVD.ItemHeight = 13
        Me.cmbSubDVD.Location = New System.Drawing.Point(144, 232)
        Me.cmbSubDVD.Name = "cmbSubDVD"
        Me.cmbSubDVD.Size = New System.Drawing.Size(96, 21)
        Me.cmbSubDVD.TabIndex = 11
        Me.cmbSubDVD.Tag = "clear"
        '
        'btnNext
        '
        Me.btnNext.BackColor = System.Drawing.Color.AliceBlue
        Me.btnNext.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNext.ForeColor = System.Drawing.Color.Purple
        Me.btnNext.Location = New System.Drawing.Point(312, 408)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(80, 32)
        Me.btnNext.TabIndex = 22
        Me.btnNext.Text = "Next"
        '
        'daGenreType
        '
        Me.daGenreType.DeleteCommand = Me.OleDbDeleteCommand1
        Me.daGenreType.InsertCommand = Me.OleDbInsertCommand1
        Me.daGenreType.SelectCommand = Me.OleDbSelectCommand1
        Me.daGenreType.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "GenreType", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("GenreType", "GenreType")})})
        Me.daGenreType.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM GenreType WHERE (GenreType = ?)"
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GenreType", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GenreType", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Password=""""" & _
        ";User ID=Admin;Data Source=VideoDat.mdb;Mode=ReadWrite;Extended Properties=" & _
        """"";Jet OLEDB:System database="""";Jet OLEDB:Registry Path="""";Jet OLEDB:Da" & _
        "tabase Password="""";Jet OLEDB:Engine Type=5;Jet OLEDB:Database Locking Mode=1" & _
        ";Jet OLEDB:Global Partial Bulk Ops=2;Jet OLEDB:Global Bulk Transactions=1;Jet O" & _
        "LEDB:New Database Password="""";Jet OLEDB:Create System Database=False;Jet OLEDB" & _
        ":Encrypt Database=False;Jet OLEDB:Don't Copy Locale on Compact=False;Jet OLEDB:" & _
        "Compact Without Replica Repair=False;Jet OLEDB:SFP=False"
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO GenreType(GenreType) VALUES (?)"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("GenreType", System.Data.OleDb.OleDbType.VarWChar, 12, "GenreType"))
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT GenreType FROM GenreType"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE GenreType SET GenreType = ? WHERE (GenreType = ?)"
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("GenreType", System.Data.OleDb.OleDbType.VarWChar, 12, "GenreType"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GenreType", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GenreType", System.Data.DataRowVersion.Original, Nothing))
        '
        'daItemType
        '
        Me.daItemType.DeleteCommand = Me.OleDbDeleteCommand2
        Me.daItemType.InsertCommand = Me.OleDbInsertCommand2
        Me.daItemType.SelectCommand = Me.OleDbSelectCommand2
        Me.daItemType.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "ItemType", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("ItemType", "ItemType")})})
        Me.daItemType.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'OleDbDeleteCommand2
        '
        Me.OleDbDeleteCommand2.CommandText = "DELETE FROM ItemType WHERE (ItemType = ?)"
        Me.OleDbDeleteCommand2.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ItemType", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ItemType", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand2
        '
        Me.OleDbInsertCommand2.CommandText = "INSERT INTO ItemType(ItemType) VALUES (?)"
        Me.OleDbInsertCommand2.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("ItemType", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ItemType", System.Data.DataRowVersion.Current, Nothing))
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT ItemType FROM ItemType"
        Me.OleDbSelectCommand2.Connection = Me.OleDbConnection1
        '
        'OleDbUpdateCommand2
        '
        Me.OleDbUpdateCommand2.CommandText = "UPDATE ItemType SET ItemType = ? WHERE (ItemType = ?)"
        Me.OleDbUpdateCommand2.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("ItemType", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ItemType", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ItemType", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "ItemType", System.Data.DataRowVersion.Original, Nothing))
        '
        'daRatingType
        '
        Me.daRatingType.DeleteCommand = Me.OleDbDeleteCommand3
        Me.daRatingType.InsertCommand = Me.OleDbInsertCommand3
        Me.daRatingType.SelectCommand = Me.OleDbSelectCommand3
        Me.daRatingType.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "RatingType", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Rating", "Rating")})})
        Me.daRatingType.UpdateCommand = Me.OleDbUpdateCommand3
        '
        'OleDbDeleteCommand3
        '
        Me.OleDbDeleteCommand3.CommandText = "DELETE FROM RatingType WHERE (Rating = ?)"
        Me.OleDbDeleteCommand3.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Rating", System.Data.OleDb.OleDbType.VarWChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rating", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand3
        '
        Me.OleDbInsertCommand3.CommandText = "INSERT INTO RatingType(Rating) VALUES (?)"
        Me.OleDbInsertCommand3.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Rating", System.Data.OleDb.OleDbType.VarWChar, 5, "Rating"))
        '
        'OleDbSelectCommand3
        '
        Me.OleDbSelectCommand3.CommandText = "SELECT Rating FROM RatingType"
        Me.OleDbSelectCommand3.Connection = Me.OleDbConnection1
        '
        'OleDbUpdateCommand3
        '
        Me.OleDbUpdateCommand3.CommandText = "UPDATE RatingType SET Rating = ? WHERE (Rating = ?)"
        Me.OleDbUpdateCommand3.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Rating", System.Data.OleDb.OleDbType.VarWChar, 5, "Rating"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Rating", System.Data.OleDb.OleDbType.VarWChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rating", System.Data.DataRowVersion.Original, Nothing))
        '
        'daSubtitleType
        '
        Me.daSubtitleType.DeleteCommand = Me.OleDbDeleteCommand4
        Me.daSubtitleType.InsertCommand = Me.OleDbInsertCommand4
        Me.daSubtitleType.SelectCommand = Me.OleDbSelectCommand4
        Me.daSubtitleType.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "SubTitleType", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("SubTitleType", "SubTitleType")})})
        Me.daSubtitleType.UpdateCommand = Me.OleDbUpdateCommand4
        '
        'OleDbDeleteCommand4
        '
        Me.OleDbDeleteCommand4.CommandText = "DELETE FROM SubTitleType WHERE (SubTitleType = ?)"
        Me.OleDbDeleteCommand4.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SubTitleType", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SubTitleType", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand4
        '
        Me.OleDbInsertCommand4.CommandText = "INSERT INTO SubTitleType(SubTitleType) VALUES (?)"
        Me.OleDbInsertCommand4.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SubTitleType", System.Data.OleDb.OleDbType.VarWChar, 6, "SubTitleType"))
        '
        'OleDbSelectCommand4
        '
        Me.OleDbSelectCommand4.CommandText = "SELECT SubTitleType FROM SubTitleType"
        Me.OleDbSelectCommand4.Connection = Me.OleDbConnection1
        '
        'OleDbUpdateCommand4
        '
        Me.OleDbUpdateCommand4.CommandText = "UPDATE SubTitleType SET SubTitleType = ? WHERE (SubTitleType = ?)"
        Me.OleDbUpdateCommand4.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SubTitleType", System.Data.OleDb.OleDbType.VarWChar, 6, "SubTitleType"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SubTitleType", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SubTitleType", System.Data.DataRowVersion.Original, Nothing))
        '
        'DsType1
        '
        Me.DsType1.DataSetName = "dsType"
        Me.DsType1.Locale = New System.Globalization.CultureInfo("nl-NL")
        Me.DsType1.Namespace = "http://www.tempuri.org/dsType.xsd"
        '
        'chkDVDR
        '
        Me.chkDVDR.BackColor = System.Drawing.Color.Transparent
        Me.chkDVDR.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDVDR.ForeColor = System.Drawing.Color.White
        Me.chkDVDR.Location = New System.Drawing.Point(16, 360)
        Me.chkDVDR.Name = "chkDVDR"
        Me.chkDVDR.TabIndex = 26
        Me.chkDVDR.Text = "DVD R"
        '
        'cmbSubDVDR
        '
        Me.cmbSubDVDR.Location = New System.Drawing.Point(144, 360)
        Me.cmbSubDVDR.Name = "cmbSubDVDR"
        Me.cmbSubDVDR.Size = New System.Drawing.Size(96, 21)
        Me.cmbSubDVDR.TabIndex = 27
        Me.cmbSubDVDR.Tag = "clear"
        '
        'cmbItemDVDR
        '
        Me.cmbItemDVDR.Location = New System.Drawing.Point(280, 360)
        Me.cmbItemDVDR.Name = "cmbItemDVDR"
        Me.cmbItemDVDR.Size = New System.Drawing.Size(48, 21)
        Me.cmbItemDVDR.TabIndex = 28
        Me.cmbItemDVDR.Tag = "clear"
        '
        'newFilm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(416, 454)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmbItemDVDR, Me.cmbSubDVDR, Me.chkDVDR, Me.btnNext, Me.cmbSubDVD, Me.cmbItemVHS, Me.cmbItemVCD, Me.cmbItemSVCD, Me.cmbItemDVD, Me.cmbItemDivX, Me.cmbSubVHS, Me.cmbSubVCD, Me.cmbSubSVCD, Me.cmbSubDivX, Me.cmbItemCam, Me.cmbSubCam, Me.cmbRating, Me.cmbGenre, Me.btnClear, Me.btnCancel, Me.btnReady, Me.txtTitle, Me.lblItem, Me.lblSubTitle, Me.chkVHS, Me.chkVCD, Me.chkSVCD, Me.chkDVD, Me.chkDivX, Me.chkCam, Me.lblGenre, Me.lblRating, Me.lblTitle, Me.lblTitleHead})
        Me.Icon = CType(resourceManager.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "newFilm"
        Me.Text = "VideoBase "
        CType(Me.DsType1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
