<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Filter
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
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Filter))
        Me.Label1 = New System.Windows.Forms.Label
        Me.clbGenre = New System.Windows.Forms.CheckedListBox
        Me.btnAccept = New System.Windows.Forms.Button
        Me.lblShow = New System.Windows.Forms.Label
        Me.lblGenre = New System.Windows.Forms.Label
        Me.lblRating = New System.Windows.Forms.Label
        Me.clbRating = New System.Windows.Forms.CheckedListBox
        Me.btnCancel = New System.Windows.Forms.Button
        Me.lblAnd = New System.Windows.Forms.Label
        Me.btnAllGenre = New System.Windows.Forms.Button
        Me.btnNoneGenre = New System.Windows.Forms.Button
        Me.btnAllRating = New System.Windows.Forms.Button
        Me.btnNoneRating = New System.Windows.Forms.Button
        Me.clbMedia = New System.Windows.Forms.CheckedListBox
        Me.clbSubs = New System.Windows.Forms.CheckedListBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnAllMedia = New System.Windows.Forms.Button
        Me.btnAllSubs = New System.Windows.Forms.Button
        Me.btnNoneMedia = New System.Windows.Forms.Button
        Me.btnNoneSubs = New System.Windows.Forms.Button
        Me.daGenre = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.daRating = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand
        Me.daSubTitle = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand
        Me.DsTypes1 = New VideoBaseTwo.dsType
        Me.lblMedia = New System.Windows.Forms.Label
        Me.lblSubTitle = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.chkFilter = New System.Windows.Forms.CheckBox
        CType(Me.DsTypes1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Purple
        Me.Label1.Location = New System.Drawing.Point(312, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 32)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Filter"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'clbGenre
        '
        Me.clbGenre.CheckOnClick = True
        Me.clbGenre.Location = New System.Drawing.Point(16, 120)
        Me.clbGenre.Name = "clbGenre"
        Me.clbGenre.Size = New System.Drawing.Size(128, 109)
        Me.clbGenre.TabIndex = 1
        '
        'btnAccept
        '
        Me.btnAccept.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnAccept.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAccept.ForeColor = System.Drawing.Color.Purple
        Me.btnAccept.Location = New System.Drawing.Point(424, 336)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(75, 32)
        Me.btnAccept.TabIndex = 2
        Me.btnAccept.Text = "Accept"
        '
        'lblShow
        '
        Me.lblShow.BackColor = System.Drawing.Color.Transparent
        Me.lblShow.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShow.ForeColor = System.Drawing.Color.White
        Me.lblShow.Location = New System.Drawing.Point(296, 56)
        Me.lblShow.Name = "lblShow"
        Me.lblShow.Size = New System.Drawing.Size(168, 23)
        Me.lblShow.TabIndex = 3
        Me.lblShow.Text = "Show only (select) :"
        '
        'lblGenre
        '
        Me.lblGenre.BackColor = System.Drawing.Color.Transparent
        Me.lblGenre.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGenre.ForeColor = System.Drawing.Color.White
        Me.lblGenre.Location = New System.Drawing.Point(32, 96)
        Me.lblGenre.Name = "lblGenre"
        Me.lblGenre.TabIndex = 4
        Me.lblGenre.Text = "Select Genre's :"
        '
        'lblRating
        '
        Me.lblRating.BackColor = System.Drawing.Color.Transparent
        Me.lblRating.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRating.ForeColor = System.Drawing.Color.White
        Me.lblRating.Location = New System.Drawing.Point(232, 96)
        Me.lblRating.Name = "lblRating"
        Me.lblRating.TabIndex = 5
        Me.lblRating.Text = "Select Ratings :"
        '
        'clbRating
        '
        Me.clbRating.CheckOnClick = True
        Me.clbRating.Location = New System.Drawing.Point(216, 120)
        Me.clbRating.Name = "clbRating"
        Me.clbRating.Size = New System.Drawing.Size(128, 109)
        Me.clbRating.TabIndex = 6
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnCancel.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.Purple
        Me.btnCancel.Location = New System.Drawing.Point(272, 336)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 32)
        Me.btnCancel.TabIndex = 7
        Me.btnCancel.Text = "Cancel"
        '
        'lblAnd
        '
        Me.lblAnd.BackColor = System.Drawing.Color.Transparent
        Me.lblAnd.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnd.ForeColor = System.Drawing.Color.White
        Me.lblAnd.Location = New System.Drawing.Point(152, 160)
        Me.lblAnd.Name = "lblAnd"
        Me.lblAnd.Size = New System.Drawing.Size(56, 23)
        Me.lblAnd.TabIndex = 8
        Me.lblAnd.Text = "AND"
        Me.lblAnd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnAllGenre
        '
        Me.btnAllGenre.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnAllGenre.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAllGenre.ForeColor = System.Drawing.Color.Purple
        Me.btnAllGenre.Location = New System.Drawing.Point(16, 232)
        Me.btnAllGenre.Name = "btnAllGenre"
        Me.btnAllGenre.Size = New System.Drawing.Size(64, 23)
        Me.btnAllGenre.TabIndex = 9
        Me.btnAllGenre.Text = "All"
        '
        'btnNoneGenre
        '
        Me.btnNoneGenre.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnNoneGenre.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNoneGenre.ForeColor = System.Drawing.Color.Purple
        Me.btnNoneGenre.Location = New System.Drawing.Point(80, 232)
        Me.btnNoneGenre.Name = "btnNoneGenre"
        Me.btnNoneGenre.Size = New System.Drawing.Size(64, 23)
        Me.btnNoneGenre.TabIndex = 10
        Me.btnNoneGenre.Text = "None"
        '
        'btnAllRating
        '
        Me.btnAllRating.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnAllRating.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAllRating.ForeColor = System.Drawing.Color.Purple
        Me.btnAllRating.Location = New System.Drawing.Point(216, 232)
        Me.btnAllRating.Name = "btnAllRating"
        Me.btnAllRating.Size = New System.Drawing.Size(64, 23)
        Me.btnAllRating.TabIndex = 11
        Me.btnAllRating.Text = "All"
        '
        'btnNoneRating
        '
        Me.btnNoneRating.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnNoneRating.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNoneRating.ForeColor = System.Drawing.Color.Purple
        Me.btnNoneRating.Location = New System.Drawing.Point(280, 232)
        Me.btnNoneRating.Name = "btnNoneRating"
        Me.btnNoneRating.Size = New System.Drawing.Size(64, 23)
        Me.btnNoneRating.TabIndex = 12
        Me.btnNoneRating.Text = "None"
        '
        'clbMedia
        '
        Me.clbMedia.CheckOnClick = True
        Me.clbMedia.Location = New System.Drawing.Point(424, 120)
        Me.clbMedia.Name = "clbMedia"
        Me.clbMedia.Size = New System.Drawing.Size(128, 109)
        Me.clbMedia.TabIndex = 13
        '
        'clbSubs
        '
        Me.clbSubs.CheckOnClick = True
        Me.clbSubs.Location = New System.Drawing.Point(624, 120)
        Me.clbSubs.Name = "clbSubs"
        Me.clbSubs.Size = New System.Drawing.Size(128, 109)
        Me.clbSubs.TabIndex = 14
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(360, 160)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 23)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "AND"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(560, 160)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 23)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "AND"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnAllMedia
        '
        Me.btnAllMedia.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnAllMedia.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAllMedia.ForeColor = System.Drawing.Color.Purple
        Me.btnAllMedia.Location = New System.Drawing.Point(424, 232)
        Me.btnAllMedia.Name = "btnAllMedia"
        Me.btnAllMedia.Size = New System.Drawing.Size(64, 23)
        Me.btnAllMedia.TabIndex = 17
        Me.btnAllMedia.Text = "All"
        '
        'btnAllSubs
        '
        Me.btnAllSubs.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnAllSubs.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAllSubs.ForeColor = System.Drawing.Color.Purple
        Me.btnAllSubs.Location = New System.Drawing.Point(624, 232)
        Me.btnAllSubs.Name = "btnAllSubs"
        Me.btnAllSubs.Size = New System.Drawing.Size(64, 23)
        Me.btnAllSubs.TabIndex = 18
        Me.btnAllSubs.Text = "All"
        '
        'btnNoneMedia
        '
        Me.btnNoneMedia.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnNoneMedia.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNoneMedia.ForeColor = System.Drawing.Color.Purple
        Me.btnNoneMedia.Location = New System.Drawing.Point(488, 232)
        Me.btnNoneMedia.Name = "btnNoneMedia"
        Me.btnNoneMedia.Size = New System.Drawing.Size(64, 23)
        Me.btnNoneMedia.TabIndex = 19
        Me.btnNoneMedia.Text = "None"
        '
        'btnNoneSubs
        '
        Me.btnNoneSubs.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnNoneSubs.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNoneSubs.ForeColor = System.Drawing.Color.Purple
        Me.btnNoneSubs.Location = New System.Drawing.Point(688, 232)
        Me.btnNoneSubs.Name = "btnNoneSubs"
        Me.btnNoneSubs.Size = New System.Drawing.Size(64, 23)
        Me.btnNoneSubs.TabIndex = 20
        Me.btnNoneSubs.Text = "None"
        '
        'daGenre
        '
        Me.daGenre.DeleteCommand = Me.OleDbDeleteCommand1
        Me.daGenre.InsertCommand = Me.OleDbInsertCommand1
        Me.daGenre.SelectCommand = Me.OleDbSelectCommand1
        Me.daGenre.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "GenreType", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("GenreType", "GenreType")})})
        Me.daGenre.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM GenreType WHERE (GenreType = ?)"
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GenreType", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GenreType", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Password="""";User ID=Admin;Data Source=VideoDat" & _
    ".mdb;Mode=Share Deny None;Extended Properties="""";Jet OLEDB:System database="""";J" & _
    "et OLEDB:Registry Path="""";Jet OLEDB:Database Password="""";Jet OLEDB:Engine Type" & _
    "=5;Jet OLEDB:Database Locking Mode=1;Jet OLEDB:Global Partial Bulk Ops=2;Jet OLE" & _
    "DB:Global Bulk Transactions=1;Jet OLEDB:New Database Password="""";Jet OLEDB:Cre" & _
    "ate System Database=False;Jet OLEDB:Encrypt Database=False;Jet OLEDB:Don't Copy " & _
    "Locale on Compact=False;Jet OLEDB:Compact Without Replica Repair=False;Jet OLEDB" & _
    ":SFP=False"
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
        'daRating
        '
        Me.daRating.DeleteCommand = Me.OleDbDeleteCommand2
        Me.daRating.InsertCommand = Me.OleDbInsertCommand2
        Me.daRating.SelectCommand = Me.OleDbSelectCommand2
        Me.daRating.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "RatingType", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Rating", "Rating")})})
        Me.daRating.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'OleDbDeleteCommand2
        '
        Me.OleDbDeleteCommand2.CommandText = "DELETE FROM RatingType WHERE (Rating = ?)"
        Me.OleDbDeleteCommand2.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Rating", System.Data.OleDb.OleDbType.VarWChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rating", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand2
        '
        Me.OleDbInsertCommand2.CommandText = "INSERT INTO RatingType(Rating) VALUES (?)"
        Me.OleDbInsertCommand2.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Rating", System.Data.OleDb.OleDbType.VarWChar, 5, "Rating"))
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT Rating FROM RatingType"
        Me.OleDbSelectCommand2.Connection = Me.OleDbConnection1
        '
        'OleDbUpdateCommand2
        '
        Me.OleDbUpdateCommand2.CommandText = "UPDATE RatingType SET Rating = ? WHERE (Rating = ?)"
        Me.OleDbUpdateCommand2.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Rating", System.Data.OleDb.OleDbType.VarWChar, 5, "Rating"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Rating", System.Data.OleDb.OleDbType.VarWChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rating", System.Data.DataRowVersion.Original, Nothing))
        '
        'daSubTitle
        '
        Me.daSubTitle.DeleteCommand = Me.OleDbDeleteCommand3
        Me.daSubTitle.InsertCommand = Me.OleDbInsertCommand3
        Me.daSubTitle.SelectCommand = Me.OleDbSelectCommand3
        Me.daSubTitle.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "SubTitleType", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("SubTitleType", "SubTitleType")})})
        Me.daSubTitle.UpdateCommand = Me.OleDbUpdateCommand3
        '
        'OleDbDeleteCommand3
        '
        Me.OleDbDeleteCommand3.CommandText = "DELETE FROM SubTitleType WHERE (SubTitleType = ?)"
        Me.OleDbDeleteCommand3.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SubTitleType", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SubTitleType", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbInsertCommand3
        '
        Me.OleDbInsertCommand3.CommandText = "INSERT INTO SubTitleType(SubTitleType) VALUES (?)"
        Me.OleDbInsertCommand3.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SubTitleType", System.Data.OleDb.OleDbType.VarWChar, 6, "SubTitleType"))
        '
        'OleDbSelectCommand3
        '
        Me.OleDbSelectCommand3.CommandText = "SELECT SubTitleType FROM SubTitleType"
        Me.OleDbSelectCommand3.Connection = Me.OleDbConnection1
        '
        'OleDbUpdateCommand3
        '
        Me.OleDbUpdateCommand3.CommandText = "UPDATE SubTitleType SET SubTitleType = ? WHERE (SubTitleType = ?)"
        Me.OleDbUpdateCommand3.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SubTitleType", System.Data.OleDb.OleDbType.VarWChar, 6, "SubTitleType"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SubTitleType", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SubTitleType", System.Data.DataRowVersion.Original, Nothing))
        '
        'DsTypes1
        '
        Me.DsTypes1.DataSetName = "dsTypes"
        Me.DsTypes1.Locale = New System.Globalization.CultureInfo("nl-NL")
        Me.DsTypes1.Namespace = "http://www.tempuri.org/dsTypes.xsd"
        '
        'lblMedia
        '
        Me.lblMedia.BackColor = System.Drawing.Color.Transparent
        Me.lblMedia.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMedia.ForeColor = System.Drawing.Color.White
        Me.lblMedia.Location = New System.Drawing.Point(440, 96)
        Me.lblMedia.Name = "lblMedia"
        Me.lblMedia.TabIndex = 21
        Me.lblMedia.Text = "Select Media :"
        '
        'lblSubTitle
        '
        Me.lblSubTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblSubTitle.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSubTitle.ForeColor = System.Drawing.Color.White
        Me.lblSubTitle.Location = New System.Drawing.Point(632, 96)
        Me.lblSubTitle.Name = "lblSubTitle"
        Me.lblSubTitle.Size = New System.Drawing.Size(112, 23)
        Me.lblSubTitle.TabIndex = 22
        Me.lblSubTitle.Text = "Select Subtitles :"
        '
        'chkFilter
        '
        Me.chkFilter.BackColor = System.Drawing.Color.Transparent
        Me.chkFilter.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkFilter.ForeColor = System.Drawing.Color.White
        Me.chkFilter.Location = New System.Drawing.Point(336, 288)
        Me.chkFilter.Name = "chkFilter"
        Me.chkFilter.TabIndex = 23
        Me.chkFilter.Text = "No Filter"
        '
        'Filter
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(770, 390)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.chkFilter, Me.lblSubTitle, Me.lblMedia, Me.btnNoneSubs, Me.btnNoneMedia, Me.btnAllSubs, Me.btnAllMedia, Me.Label3, Me.Label2, Me.clbSubs, Me.clbMedia, Me.btnNoneRating, Me.btnAllRating, Me.btnNoneGenre, Me.btnAllGenre, Me.lblAnd, Me.btnCancel, Me.clbRating, Me.lblRating, Me.lblGenre, Me.lblShow, Me.btnAccept, Me.clbGenre, Me.Label1})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Filter"
        Me.Text = "Filter"
        CType(Me.DsTypes1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents chkFilter As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblShow As System.Windows.Forms.Label
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents lblGenre As System.Windows.Forms.Label
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents lblRating As System.Windows.Forms.Label
    Friend WithEvents btnAccept As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents clbGenre As System.Windows.Forms.CheckedListBox
    Friend WithEvents daSubTitle As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents clbRating As System.Windows.Forms.CheckedListBox
    Friend WithEvents lblAnd As System.Windows.Forms.Label
    Friend WithEvents btnAllGenre As System.Windows.Forms.Button
    Friend WithEvents btnNoneGenre As System.Windows.Forms.Button
    Friend WithEvents btnAllRating As System.Windows.Forms.Button
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents btnNoneRating As System.Windows.Forms.Button
    Friend WithEvents clbMedia As System.Windows.Forms.CheckedListBox
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents clbSubs As System.Windows.Forms.CheckedListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnAllMedia As System.Windows.Forms.Button
    Friend WithEvents btnAllSubs As System.Windows.Forms.Button
    Friend WithEvents btnNoneMedia As System.Windows.Forms.Button
    Friend WithEvents btnNoneSubs As System.Windows.Forms.Button
    Friend WithEvents lblSubTitle As System.Windows.Forms.Label
    Friend WithEvents daGenre As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents lblMedia As System.Windows.Forms.Label
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents daRating As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents DsTypes1 As VideoBaseTwo.dsType
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand

End Class
