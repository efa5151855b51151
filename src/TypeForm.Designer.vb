<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TypeForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.dgType = New System.Windows.Forms.DataGrid()
        Me.DsCustomType1 = New VideoBaseTwo.dsType()
        Me.btnReady = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.daCustomGenreType = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.daCustomRatingType = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand2 = New System.Data.OleDb.OleDbCommand()
        Me.daCustomSubTitleType = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbInsertCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand3 = New System.Data.OleDb.OleDbCommand()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.dgType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsCustomType1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgType
        '
        Me.dgType.AlternatingBackColor = System.Drawing.Color.AliceBlue
        Me.dgType.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dgType.BackgroundColor = System.Drawing.Color.LightSteelBlue
        Me.dgType.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.dgType.CaptionBackColor = System.Drawing.Color.LightSteelBlue
        Me.dgType.CaptionFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.dgType.CaptionForeColor = System.Drawing.Color.MidnightBlue
        Me.dgType.CaptionText = "Edit / Append / Delete "
        Me.dgType.DataMember = ""
        Me.dgType.DataSource = Me.DsCustomType1
        Me.dgType.FlatMode = True
        Me.dgType.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.dgType.ForeColor = System.Drawing.Color.MidnightBlue
        Me.dgType.GridLineColor = System.Drawing.Color.Gainsboro
        Me.dgType.GridLineStyle = System.Windows.Forms.DataGridLineStyle.None
        Me.dgType.HeaderBackColor = System.Drawing.Color.MidnightBlue
        Me.dgType.HeaderFont = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.dgType.HeaderForeColor = System.Drawing.Color.WhiteSmoke
        Me.dgType.LinkColor = System.Drawing.Color.Teal
        Me.dgType.Location = New System.Drawing.Point(40, 24)
        Me.dgType.Name = "dgType"
        Me.dgType.ParentRowsBackColor = System.Drawing.Color.Gainsboro
        Me.dgType.ParentRowsForeColor = System.Drawing.Color.MidnightBlue
        Me.dgType.PreferredColumnWidth = 120
        Me.dgType.RowHeadersVisible = False
        Me.dgType.SelectionBackColor = System.Drawing.Color.CadetBlue
        Me.dgType.SelectionForeColor = System.Drawing.Color.WhiteSmoke
        Me.dgType.Size = New System.Drawing.Size(128, 200)
        Me.dgType.TabIndex = 1
        '
        'DsCustomType1
        '
        Me.DsCustomType1.DataSetName = "dsCustomType"
        Me.DsCustomType1.Locale = New System.Globalization.CultureInfo("nl-NL")
        Me.DsCustomType1.Namespace = "http://www.tempuri.org/dsCustomType.xsd"
        '
        'btnReady
        '
        Me.btnReady.BackColor = System.Drawing.Color.AliceBlue
        Me.btnReady.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReady.ForeColor = System.Drawing.Color.Purple
        Me.btnReady.Location = New System.Drawing.Point(136, 240)
        Me.btnReady.Name = "btnReady"
        Me.btnReady.Size = New System.Drawing.Size(48, 24)
        Me.btnReady.TabIndex = 2
        Me.btnReady.Text = "Ready"
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.AliceBlue
        Me.btnCancel.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ForeColor = System.Drawing.Color.Purple
        Me.btnCancel.Location = New System.Drawing.Point(24, 240)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(48, 24)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        '
        'daCustomGenreType
        '
        Me.daCustomGenreType.DeleteCommand = Me.OleDbDeleteCommand1
        Me.daCustomGenreType.InsertCommand = Me.OleDbInsertCommand1
        Me.daCustomGenreType.SelectCommand = Me.OleDbSelectCommand1
        Me.daCustomGenreType.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "GenreType", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("GenreType", "GenreType")})})
        Me.daCustomGenreType.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM GenreType WHERE (GenreType = ?)"
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_GenreType", System.Data.OleDb.OleDbType.VarWChar, 12, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "GenreType", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Password="""";User ID=Admin;Data Source=VideoDat.m" & _
    "db;Mode=ReadWrite;Extended Properties="""";Jet OLEDB:System database="""";Jet OLEDB:R" & _
    "egistry Path="""";Jet OLEDB:Database Password="""";Jet OLEDB:Engine Type=5;Jet OLEDB:" & _
    "Database Locking Mode=1;Jet OLEDB:Global Partial Bulk Ops=2;Jet OLEDB:Global Bulk " & _
    "Transactions=1;Jet OLEDB:New Database Password="""";Jet OLEDB:Create System Databas" & _
    "e=False;Jet OLEDB:Encrypt Database=False;Jet OLEDB:Don't Copy Locale on Compact=Fa" & _
    "lse;Jet OLEDB:Compact Without Replica Repair=False;Jet OLEDB:SFP=False"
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
        'daCustomRatingType
        '
        Me.daCustomRatingType.DeleteCommand = Me.OleDbDeleteCommand2
        Me.daCustomRatingType.InsertCommand = Me.OleDbInsertCommand2
        Me.daCustomRatingType.SelectCommand = Me.OleDbSelectCommand2
        Me.daCustomRatingType.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "RatingType", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("Rating", "Rating")})})
        Me.daCustomRatingType.UpdateCommand = Me.OleDbUpdateCommand2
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
        'daCustomSubTitleType
        '
        Me.daCustomSubTitleType.DeleteCommand = Me.OleDbDeleteCommand3
        Me.daCustomSubTitleType.InsertCommand = Me.OleDbInsertCommand3
        Me.daCustomSubTitleType.SelectCommand = Me.OleDbSelectCommand3
        Me.daCustomSubTitleType.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "SubTitleType", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("SubTitleType", "SubTitleType")})})
        Me.daCustomSubTitleType.UpdateCommand = Me.OleDbUpdateCommand3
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
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.Color.AliceBlue
        Me.btnDelete.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelete.ForeColor = System.Drawing.Color.Purple
        Me.btnDelete.Location = New System.Drawing.Point(80, 240)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(48, 24)
        Me.btnDelete.TabIndex = 4
        Me.btnDelete.Text = "Delete"
        '
        'TypeForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(208, 286)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnDelete, Me.btnCancel, Me.btnReady, Me.dgType})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "TypeForm"
        Me.Text = "Editing Type's"
        CType(Me.dgType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsCustomType1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents btnReady As System.Windows.Forms.Button
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents dgType As System.Windows.Forms.DataGrid
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents OleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents DsCustomType1 As dsType
    Friend WithEvents OleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents daCustomSubTitleType As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents daCustomRatingType As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents daCustomGenreType As System.Data.OleDb.OleDbDataAdapter
End Class
