Partial Class ReportForm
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
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents dgMedia As System.Windows.Forms.DataGrid
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents OleDbSelectCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand4 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents daMedia As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents dgGenre As System.Windows.Forms.DataGrid
    Friend WithEvents dgSubTitle As System.Windows.Forms.DataGrid
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents dgRating As System.Windows.Forms.DataGrid
    Friend WithEvents DsReport1 As VideoBaseTwo.dsType
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents DsMedia1 As VideoBaseTwo.dsType
    Friend WithEvents btnPSetup As System.Windows.Forms.Button
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents btnPPrev As System.Windows.Forms.Button
    Friend WithEvents btnReturn As System.Windows.Forms.Button
    Friend WithEvents lblReport As System.Windows.Forms.Label
    Friend WithEvents btnGraph As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents lblCount As System.Windows.Forms.Label
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents daGenre As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents daSubTitle As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents daRating As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents chkDate As System.Windows.Forms.CheckBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(ReportForm))
        Me.dgGenre = New System.Windows.Forms.DataGrid
        Me.dgMedia = New System.Windows.Forms.DataGrid
        Me.dgSubTitle = New System.Windows.Forms.DataGrid
        Me.dgRating = New System.Windows.Forms.DataGrid
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.daGenre = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand
        Me.daRating = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand
        Me.daSubTitle = New System.Data.OleDb.OleDbDataAdapter
        Me.DsReport1 = New dsType
        Me.btnReturn = New System.Windows.Forms.Button
        Me.OleDbSelectCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand4 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand4 = New System.Data.OleDb.OleDbCommand
        Me.daMedia = New System.Data.OleDb.OleDbDataAdapter
        Me.DsMedia1 = New dsType
        Me.btnPSetup = New System.Windows.Forms.Button
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog
        Me.btnPPrev = New System.Windows.Forms.Button
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.btnPrint = New System.Windows.Forms.Button
        Me.lblReport = New System.Windows.Forms.Label
        Me.lblTotal = New System.Windows.Forms.Label
        Me.lblCount = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.chkDate = New System.Windows.Forms.CheckBox
        Me.btnGraph = New System.Windows.Forms.Button
        CType(Me.dgGenre, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgMedia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgSubTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgRating, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsReport1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMedia1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgGenre
        '
        Me.dgGenre.AlternatingBackColor = System.Drawing.Color.Lavender
        Me.dgGenre.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dgGenre.BackgroundColor = System.Drawing.Color.Lavender
        Me.dgGenre.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgGenre.CaptionBackColor = System.Drawing.Color.LightSteelBlue
        Me.dgGenre.CaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.dgGenre.CaptionForeColor = System.Drawing.Color.MidnightBlue
        Me.dgGenre.CaptionText = "Genre "
        Me.dgGenre.DataMember = ""
        Me.dgGenre.FlatMode = True
        Me.dgGenre.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.dgGenre.ForeColor = System.Drawing.Color.MidnightBlue
        Me.dgGenre.GridLineColor = System.Drawing.Color.Gainsboro
        Me.dgGenre.GridLineStyle = System.Windows.Forms.DataGridLineStyle.None
        Me.dgGenre.HeaderBackColor = System.Drawing.Color.MidnightBlue
        Me.dgGenre.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.dgGenre.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.dgGenre.LinkColor = System.Drawing.Color.Teal
        Me.dgGenre.Location = New System.Drawing.Point(32, 80)
        Me.dgGenre.Name = "dgGenre"
        Me.dgGenre.ParentRowsBackColor = System.Drawing.Color.Gainsboro
        Me.dgGenre.ParentRowsForeColor = System.Drawing.Color.MidnightBlue
        Me.dgGenre.ReadOnly = True
        Me.dgGenre.RowHeadersVisible = False
        Me.dgGenre.SelectionBackColor = System.Drawing.Color.CadetBlue
        Me.dgGenre.SelectionForeColor = System.Drawing.Color.WhiteSmoke
        Me.dgGenre.Size = New System.Drawing.Size(168, 160)
        Me.dgGenre.TabIndex = 5
        Me.dgGenre.Tag = ""
        '
        'dgMedia
        '
        Me.dgMedia.AlternatingBackColor = System.Drawing.Color.Lavender
        Me.dgMedia.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dgMedia.BackgroundColor = System.Drawing.Color.Lavender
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
        Me.dgMedia.Location = New System.Drawing.Point(536, 80)
        Me.dgMedia.Name = "dgMedia"
        Me.dgMedia.ParentRowsBackColor = System.Drawing.Color.Gainsboro
        Me.dgMedia.ParentRowsForeColor = System.Drawing.Color.MidnightBlue
        Me.dgMedia.ReadOnly = True
        Me.dgMedia.RowHeadersVisible = False
        Me.dgMedia.SelectionBackColor = System.Drawing.Color.CadetBlue
        Me.dgMedia.SelectionForeColor = System.Drawing.Color.WhiteSmoke
        Me.dgMedia.Size = New System.Drawing.Size(168, 160)
        Me.dgMedia.TabIndex = 6
        '
        'dgSubTitle
        '
        Me.dgSubTitle.AlternatingBackColor = System.Drawing.Color.Lavender
        Me.dgSubTitle.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dgSubTitle.BackgroundColor = System.Drawing.Color.Lavender
        Me.dgSubTitle.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgSubTitle.CaptionBackColor = System.Drawing.Color.LightSteelBlue
        Me.dgSubTitle.CaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.dgSubTitle.CaptionForeColor = System.Drawing.Color.MidnightBlue
        Me.dgSubTitle.CaptionText = "SubTitle"
        Me.dgSubTitle.DataMember = ""
        Me.dgSubTitle.FlatMode = True
        Me.dgSubTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.dgSubTitle.ForeColor = System.Drawing.Color.MidnightBlue
        Me.dgSubTitle.GridLineColor = System.Drawing.Color.Gainsboro
        Me.dgSubTitle.GridLineStyle = System.Windows.Forms.DataGridLineStyle.None
        Me.dgSubTitle.HeaderBackColor = System.Drawing.Color.MidnightBlue
        Me.dgSubTitle.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.dgSubTitle.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.dgSubTitle.LinkColor = System.Drawing.Color.Teal
        Me.dgSubTitle.Location = New System.Drawing.Point(368, 80)
        Me.dgSubTitle.Name = "dgSubTitle"
        Me.dgSubTitle.ParentRowsBackColor = System.Drawing.Color.Gainsboro
        Me.dgSubTitle.ParentRowsForeColor = System.Drawing.Color.MidnightBlue
        Me.dgSubTitle.ReadOnly = True
        Me.dgSubTitle.RowHeadersVisible = False
        Me.dgSubTitle.SelectionBackColor = System.Drawing.Color.CadetBlue
        Me.dgSubTitle.SelectionForeColor = System.Drawing.Color.WhiteSmoke
        Me.dgSubTitle.Size = New System.Drawing.Size(168, 160)
        Me.dgSubTitle.TabIndex = 7
        '
        'dgRating
        '
        Me.dgRating.AlternatingBackColor = System.Drawing.Color.Lavender
        Me.dgRating.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dgRating.BackgroundColor = System.Drawing.Color.Lavender
        Me.dgRating.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgRating.CaptionBackColor = System.Drawing.Color.LightSteelBlue
        Me.dgRating.CaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.dgRating.CaptionForeColor = System.Drawing.Color.MidnightBlue
        Me.dgRating.CaptionText = "Rating"
        Me.dgRating.DataMember = ""
        Me.dgRating.FlatMode = True
        Me.dgRating.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.dgRating.ForeColor = System.Drawing.Color.MidnightBlue
        Me.dgRating.GridLineColor = System.Drawing.Color.Gainsboro
        Me.dgRating.GridLineStyle = System.Windows.Forms.DataGridLineStyle.None
        Me.dgRating.HeaderBackColor = System.Drawing.Color.MidnightBlue
        Me.dgRating.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.dgRating.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.dgRating.LinkColor = System.Drawing.Color.Teal
        Me.dgRating.Location = New System.Drawing.Point(200, 80)
        Me.dgRating.Name = "dgRating"
        Me.dgRating.ParentRowsBackColor = System.Drawing.Color.Gainsboro
        Me.dgRating.ParentRowsForeColor = System.Drawing.Color.MidnightBlue
        Me.dgRating.ReadOnly = True
        Me.dgRating.RowHeadersVisible = False
        Me.dgRating.SelectionBackColor = System.Drawing.Color.CadetBlue
        Me.dgRating.SelectionForeColor = System.Drawing.Color.WhiteSmoke
        Me.dgRating.Size = New System.Drawing.Size(168, 160)
        Me.dgRating.TabIndex = 8
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT GenreType FROM GenreType"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Password=""""" & Global.Microsoft.VisualBasic.ChrW(59) & "User ID=Admin;Data Source=VideoDat.mdb;Mode=Share Deny None;Extended Properties=" & _
            """""" & Global.Microsoft.VisualBasic.ChrW(59) & "Jet OLEDB:System database=""""" & Global.Microsoft.VisualBasic.ChrW(59) & "Jet OLEDB:Registry Path=" & _
            """""" & Global.Microsoft.VisualBasic.ChrW(59) & "Jet OLEDB:Database Password=""""" & Global.Microsoft.VisualBasic.ChrW(59) & "Jet OLEDB:E" & _
            "ngine Type=5" & Global.Microsoft.VisualBasic.ChrW(59) & "Jet OLEDB:Database Locking Mode=1" & Global.Microsoft.VisualBasic.ChrW(59) & "Jet OLEDB:Global Partial Bulk Ops=2" & Global.Microsoft.VisualBasic.ChrW(59) & "Jet OLEDB:Global Bulk Transa" & _
            "ctions=1" & Global.Microsoft.VisualBasic.ChrW(59) & "Jet OLEDB:New Database Password=""""" & Global.Microsoft.VisualBasic.ChrW(59) & "Jet OLEDB:Create System Database=False" & Global.Microsoft.VisualBasic.ChrW(59) & "Jet OLEDB:Encrypt Database=Fa" & _
            "lse" & Global.Microsoft.VisualBasic.ChrW(59) & "Jet OLEDB:Don't Copy Locale on Compact=False" & Global.Microsoft.VisualBasic.ChrW(59) & "Jet OLEDB:Compact Without Replica Repair=False" & Global.Microsoft.VisualBasic.ChrW(59) & "Jet OLEDB:SFP=" & _
            "False"
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO GenreType(GenreType) VALUES (?)"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("GenreType", System.Data.OleDb.OleDbType.VarWChar, 12, "GenreType"))
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE GenreType SET GenreType = ? WHERE (GenreType = ?)"
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("GenreType", System.Data.OleDb.OleDbType.VarWChar, 12, "GenreType"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GenreType", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GenreType", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM GenreType WHERE (GenreType = ?)"
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GenreType", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GenreType", System.Data.DataRowVersion.Original, Nothing))
        '
        'daGenre
        '
        Me.daGenre.DeleteCommand = Me.OleDbDeleteCommand1
        Me.daGenre.InsertCommand = Me.OleDbInsertCommand1
        Me.daGenre.SelectCommand = Me.OleDbSelectCommand1
        Me.daGenre.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "GenreType", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("GenreType", "GenreType")})})
        Me.daGenre.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbSelectCommand2
        '
        Me.OleDbSelectCommand2.CommandText = "SELECT Rating FROM RatingType"
        Me.OleDbSelectCommand2.Connection = Me.OleDbConnection1
        '
        'OleDbInsertCommand2
        '
        Me.OleDbInsertCommand2.CommandText = "INSERT INTO RatingType(Rating) VALUES (?)"
        Me.OleDbInsertCommand2.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Rating", System.Data.OleDb.OleDbType.VarWChar, 5, "Rating"))
        '
        'OleDbUpdateCommand2
        '
        Me.OleDbUpdateCommand2.CommandText = "UPDATE RatingType SET Rating = ? WHERE (Rating = ?)"
        Me.OleDbUpdateCommand2.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Rating", System.Data.OleDb.OleDbType.VarWChar, 5, "Rating"))
        Me.OleDbUpdateCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Rating", System.Data.OleDb.OleDbType.VarWChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rating", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbDeleteCommand2
        '
        Me.OleDbDeleteCommand2.CommandText = "DELETE FROM RatingType WHERE (Rating = ?)"
        Me.OleDbDeleteCommand2.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand2.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Rating", System.Data.OleDb.OleDbType.VarWChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Rating", System.Data.DataRowVersion.Original, Nothing))
        '
        'daRating
        '
        Me.daRating.DeleteCommand = Me.OleDbDeleteCommand2
        Me.daRating.InsertCommand = Me.OleDbInsertCommand2
        Me.daRating.SelectCommand = Me.OleDbSelectCommand2
        Me.daRating.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "RatingType", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Rating", "Rating")})})
        Me.daRating.UpdateCommand = Me.OleDbUpdateCommand2
        '
        'OleDbSelectCommand3
        '
        Me.OleDbSelectCommand3.CommandText = "SELECT SubTitleType FROM SubTitleType"
        Me.OleDbSelectCommand3.Connection = Me.OleDbConnection1
        '
        'OleDbInsertCommand3
        '
        Me.OleDbInsertCommand3.CommandText = "INSERT INTO SubTitleType(SubTitleType) VALUES (?)"
        Me.OleDbInsertCommand3.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SubTitleType", System.Data.OleDb.OleDbType.VarWChar, 6, "SubTitleType"))
        '
        'OleDbUpdateCommand3
        '
        Me.OleDbUpdateCommand3.CommandText = "UPDATE SubTitleType SET SubTitleType = ? WHERE (SubTitleType = ?)"
        Me.OleDbUpdateCommand3.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("SubTitleType", System.Data.OleDb.OleDbType.VarWChar, 6, "SubTitleType"))
        Me.OleDbUpdateCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SubTitleType", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SubTitleType", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbDeleteCommand3
        '
        Me.OleDbDeleteCommand3.CommandText = "DELETE FROM SubTitleType WHERE (SubTitleType = ?)"
        Me.OleDbDeleteCommand3.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand3.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SubTitleType", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SubTitleType", System.Data.DataRowVersion.Original, Nothing))
        '
        'daSubTitle
        '
        Me.daSubTitle.DeleteCommand = Me.OleDbDeleteCommand3
        Me.daSubTitle.InsertCommand = Me.OleDbInsertCommand3
        Me.daSubTitle.SelectCommand = Me.OleDbSelectCommand3
        Me.daSubTitle.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "SubTitleType", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("SubTitleType", "SubTitleType")})})
        Me.daSubTitle.UpdateCommand = Me.OleDbUpdateCommand3
        '
        'DsReport1
        '
        Me.DsReport1.DataSetName = "dsReport"
        Me.DsReport1.Locale = New System.Globalization.CultureInfo("nl-NL")
        Me.DsReport1.Namespace = "http://www.tempuri.org/dsReport.xsd"
        '
        'btnReturn
        '
        Me.btnReturn.BackColor = System.Drawing.Color.AliceBlue
        Me.btnReturn.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReturn.ForeColor = System.Drawing.Color.Purple
        Me.btnReturn.Location = New System.Drawing.Point(624, 272)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(75, 40)
        Me.btnReturn.TabIndex = 1
        Me.btnReturn.Text = "Return"
        '
        'OleDbSelectCommand4
        '
        Me.OleDbSelectCommand4.CommandText = "SELECT IDMedia, IDTitle, Items, Media, SubTitle FROM Media"
        Me.OleDbSelectCommand4.Connection = Me.OleDbConnection1
        '
        'OleDbInsertCommand4
        '
        Me.OleDbInsertCommand4.CommandText = "INSERT INTO Media(IDMedia, IDTitle, Items, Media, SubTitle) VALUES (?, ?, ?, ?, ?" & _
            ")"
        Me.OleDbInsertCommand4.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("IDMedia", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IDMedia", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("IDTitle", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IDTitle", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Items", System.Data.OleDb.OleDbType.VarWChar, 2, "Items"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Media", System.Data.OleDb.OleDbType.VarWChar, 5, "Media"))
        Me.OleDbInsertCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SubTitle", System.Data.OleDb.OleDbType.VarWChar, 6, "SubTitle"))
        '
        'OleDbUpdateCommand4
        '
        Me.OleDbUpdateCommand4.CommandText = "UPDATE Media SET IDMedia = ?, IDTitle = ?, Items = ?, Media = ?, SubTitle = ? WHE" & _
            "RE (IDMedia = ?) AND (Items = ? OR ? IS NULL AND Items IS NULL) AND (Media = ? O" & _
            "R ? IS NULL AND Media IS NULL) AND (SubTitle = ? OR ? IS NULL AND SubTitle IS NU" & _
            "LL)"
        Me.OleDbUpdateCommand4.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("IDMedia", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IDMedia", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("IDTitle", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IDTitle", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Items", System.Data.OleDb.OleDbType.VarWChar, 2, "Items"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Media", System.Data.OleDb.OleDbType.VarWChar, 5, "Media"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("SubTitle", System.Data.OleDb.OleDbType.VarWChar, 6, "SubTitle"))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_IDMedia", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IDMedia", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Items", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Items", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Items1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Items", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Media", System.Data.OleDb.OleDbType.VarWChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Media", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Media1", System.Data.OleDb.OleDbType.VarWChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Media", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SubTitle", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SubTitle", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SubTitle1", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SubTitle", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbDeleteCommand4
        '
        Me.OleDbDeleteCommand4.CommandText = "DELETE FROM Media WHERE (IDMedia = ?) AND (Items = ? OR ? IS NULL AND Items IS NU" & _
            "LL) AND (Media = ? OR ? IS NULL AND Media IS NULL) AND (SubTitle = ? OR ? IS NUL" & _
            "L AND SubTitle IS NULL)"
        Me.OleDbDeleteCommand4.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_IDMedia", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IDMedia", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Items", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Items", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Items1", System.Data.OleDb.OleDbType.VarWChar, 2, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Items", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Media", System.Data.OleDb.OleDbType.VarWChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Media", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Media1", System.Data.OleDb.OleDbType.VarWChar, 5, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Media", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SubTitle", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SubTitle", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand4.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_SubTitle1", System.Data.OleDb.OleDbType.VarWChar, 6, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "SubTitle", System.Data.DataRowVersion.Original, Nothing))
        '
        'daMedia
        '
        Me.daMedia.DeleteCommand = Me.OleDbDeleteCommand4
        Me.daMedia.InsertCommand = Me.OleDbInsertCommand4
        Me.daMedia.SelectCommand = Me.OleDbSelectCommand4
        Me.daMedia.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Media", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("IDMedia", "IDMedia"), New System.Data.Common.DataColumnMapping("IDTitle", "IDTitle"), New System.Data.Common.DataColumnMapping("Media", "Media"), New System.Data.Common.DataColumnMapping("Items", "Items"), New System.Data.Common.DataColumnMapping("SubTitle", "SubTitle")})})
        Me.daMedia.UpdateCommand = Me.OleDbUpdateCommand4
        '
        'DsMedia1
        '
        Me.DsMedia1.DataSetName = "dsMedia"
        Me.DsMedia1.Locale = New System.Globalization.CultureInfo("nl-NL")
        Me.DsMedia1.Namespace = "http://www.tempuri.org/dsMedia.xsd"
        '
        'btnPSetup
        '
        Me.btnPSetup.BackColor = System.Drawing.Color.AliceBlue
        Me.btnPSetup.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPSetup.ForeColor = System.Drawing.Color.Purple
        Me.btnPSetup.Location = New System.Drawing.Point(312, 272)
        Me.btnPSetup.Name = "btnPSetup"
        Me.btnPSetup.Size = New System.Drawing.Size(72, 40)
        Me.btnPSetup.TabIndex = 2
        Me.btnPSetup.Text = "Printer setup"
        '
        'btnPPrev
        '
        Me.btnPPrev.BackColor = System.Drawing.Color.AliceBlue
        Me.btnPPrev.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPPrev.ForeColor = System.Drawing.Color.Purple
        Me.btnPPrev.Location = New System.Drawing.Point(416, 272)
        Me.btnPPrev.Name = "btnPPrev"
        Me.btnPPrev.Size = New System.Drawing.Size(72, 40)
        Me.btnPPrev.TabIndex = 3
        Me.btnPPrev.Text = "Print Prev."
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Location = New System.Drawing.Point(595, 54)
        Me.PrintPreviewDialog1.MaximumSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Opacity = 1
        Me.PrintPreviewDialog1.TransparencyKey = System.Drawing.Color.Empty
        Me.PrintPreviewDialog1.Visible = False
        '
        'btnPrint
        '
        Me.btnPrint.BackColor = System.Drawing.Color.AliceBlue
        Me.btnPrint.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.ForeColor = System.Drawing.Color.Purple
        Me.btnPrint.Location = New System.Drawing.Point(520, 272)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 40)
        Me.btnPrint.TabIndex = 4
        Me.btnPrint.Text = "Print"
        '
        'lblReport
        '
        Me.lblReport.BackColor = System.Drawing.Color.LightSteelBlue
        Me.lblReport.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblReport.Font = New System.Drawing.Font("Comic Sans MS", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReport.ForeColor = System.Drawing.Color.Purple
        Me.lblReport.Location = New System.Drawing.Point(312, 16)
        Me.lblReport.Name = "lblReport"
        Me.lblReport.Size = New System.Drawing.Size(100, 48)
        Me.lblReport.TabIndex = 9
        Me.lblReport.Text = "Report of DataBase"
        Me.lblReport.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTotal
        '
        Me.lblTotal.BackColor = System.Drawing.Color.Transparent
        Me.lblTotal.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTotal.ForeColor = System.Drawing.Color.White
        Me.lblTotal.Location = New System.Drawing.Point(32, 272)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(40, 16)
        Me.lblTotal.TabIndex = 10
        Me.lblTotal.Text = "Total :"
        '
        'lblCount
        '
        Me.lblCount.BackColor = System.Drawing.Color.White
        Me.lblCount.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCount.Location = New System.Drawing.Point(80, 272)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(48, 23)
        Me.lblCount.TabIndex = 11
        Me.lblCount.Text = "Label2"
        Me.lblCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkDate
        '
        Me.chkDate.BackColor = System.Drawing.Color.Transparent
        Me.chkDate.Checked = True
        Me.chkDate.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDate.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDate.ForeColor = System.Drawing.Color.Purple
        Me.chkDate.Location = New System.Drawing.Point(488, 336)
        Me.chkDate.Name = "chkDate"
        Me.chkDate.TabIndex = 12
        Me.chkDate.Text = "Include Date"
        Me.ToolTip1.SetToolTip(Me.chkDate, "Select if you want the date on top of the report")
        '
        'btnGraph
        '
        Me.btnGraph.BackColor = System.Drawing.Color.AliceBlue
        Me.btnGraph.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGraph.ForeColor = System.Drawing.Color.Purple
        Me.btnGraph.Location = New System.Drawing.Point(208, 272)
        Me.btnGraph.Name = "btnGraph"
        Me.btnGraph.Size = New System.Drawing.Size(72, 40)
        Me.btnGraph.TabIndex = 13
        Me.btnGraph.Text = "BAR Graphics"
        '
        'ReportForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(736, 382)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnGraph, Me.chkDate, Me.lblCount, Me.lblTotal, Me.lblReport, Me.btnPrint, Me.btnPPrev, Me.btnPSetup, Me.btnReturn, Me.dgRating, Me.dgSubTitle, Me.dgMedia, Me.dgGenre})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ReportForm"
        Me.Text = "Report VideoBase 1.6"
        CType(Me.dgGenre, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgMedia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgSubTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgRating, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsReport1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMedia1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
