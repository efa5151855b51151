<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InfoForm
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
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents OleDbConnection1 As System.Data.OleDb.OleDbConnection
    Friend WithEvents lblTitleHead As System.Windows.Forms.Label
    Friend WithEvents lblDirector As System.Windows.Forms.Label
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents txtDirector As System.Windows.Forms.TextBox
    Friend WithEvents lblImdb As System.Windows.Forms.Label
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents txtImdb As System.Windows.Forms.TextBox
    Friend WithEvents btnImbdLink As System.Windows.Forms.Button
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents lblAuthor As System.Windows.Forms.Label
    Friend WithEvents btnReturn As System.Windows.Forms.Button
    Friend WithEvents txtAuthor As System.Windows.Forms.TextBox
    Friend WithEvents lblScreenwriter As System.Windows.Forms.Label
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents txtScreenwriter As System.Windows.Forms.TextBox
    Friend WithEvents txtActorOne As System.Windows.Forms.TextBox
    Friend WithEvents txtActorTwo As System.Windows.Forms.TextBox
    Friend WithEvents DsInfo1 As VideoBaseTwo.dsInfo
    Friend WithEvents txtActorThree As System.Windows.Forms.TextBox
    Friend WithEvents lblLenght As System.Windows.Forms.Label
    Friend WithEvents lblActorOne As System.Windows.Forms.Label
    Friend WithEvents lblCopy As System.Windows.Forms.Label
    Friend WithEvents lblActorTwo As System.Windows.Forms.Label
    Friend WithEvents lblActorThree As System.Windows.Forms.Label
    Friend WithEvents txtLength As System.Windows.Forms.TextBox
    Friend WithEvents txtTitle As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(InfoForm))
        Me.lblTitleHead = New System.Windows.Forms.Label()
        Me.btnReturn = New System.Windows.Forms.Button()
        Me.lblDirector = New System.Windows.Forms.Label()
        Me.txtDirector = New System.Windows.Forms.TextBox()
        Me.DsInfo1 = New VideoBaseTwo.dsInfo()
        Me.lblImdb = New System.Windows.Forms.Label()
        Me.txtImdb = New System.Windows.Forms.TextBox()
        Me.btnImbdLink = New System.Windows.Forms.Button()
        Me.lblAuthor = New System.Windows.Forms.Label()
        Me.txtAuthor = New System.Windows.Forms.TextBox()
        Me.lblScreenwriter = New System.Windows.Forms.Label()
        Me.txtScreenwriter = New System.Windows.Forms.TextBox()
        Me.lblActorOne = New System.Windows.Forms.Label()
        Me.lblActorTwo = New System.Windows.Forms.Label()
        Me.lblActorThree = New System.Windows.Forms.Label()
        Me.txtActorOne = New System.Windows.Forms.TextBox()
        Me.txtActorTwo = New System.Windows.Forms.TextBox()
        Me.txtActorThree = New System.Windows.Forms.TextBox()
        Me.lblLenght = New System.Windows.Forms.Label()
        Me.txtLength = New System.Windows.Forms.TextBox()
        Me.daInfo = New System.Data.OleDb.OleDbDataAdapter()
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbConnection1 = New System.Data.OleDb.OleDbConnection()
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.txtTitle = New System.Windows.Forms.TextBox()
        Me.lblCopy = New System.Windows.Forms.Label()
        CType(Me.DsInfo1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblTitleHead
        '
        Me.lblTitleHead.BackColor = System.Drawing.Color.Transparent
        Me.lblTitleHead.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitleHead.ForeColor = System.Drawing.Color.White
        Me.lblTitleHead.Location = New System.Drawing.Point(16, 16)
        Me.lblTitleHead.Name = "lblTitleHead"
        Me.lblTitleHead.Size = New System.Drawing.Size(40, 16)
        Me.lblTitleHead.TabIndex = 10
        Me.lblTitleHead.Text = "Title :"
        '
        'btnReturn
        '
        Me.btnReturn.BackColor = System.Drawing.Color.AliceBlue
        Me.btnReturn.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReturn.ForeColor = System.Drawing.Color.Purple
        Me.btnReturn.Location = New System.Drawing.Point(256, 376)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(88, 40)
        Me.btnReturn.TabIndex = 9
        Me.btnReturn.Text = "Return"
        '
        'lblDirector
        '
        Me.lblDirector.BackColor = System.Drawing.Color.Transparent
        Me.lblDirector.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDirector.ForeColor = System.Drawing.Color.White
        Me.lblDirector.Location = New System.Drawing.Point(16, 104)
        Me.lblDirector.Name = "lblDirector"
        Me.lblDirector.Size = New System.Drawing.Size(72, 16)
        Me.lblDirector.TabIndex = 13
        Me.lblDirector.Text = "Director :"
        '
        'txtDirector
        '
        Me.txtDirector.Location = New System.Drawing.Point(104, 104)
        Me.txtDirector.Name = "txtDirector"
        Me.txtDirector.Size = New System.Drawing.Size(160, 20)
        Me.txtDirector.TabIndex = 2
        Me.txtDirector.Text = ""
        '
        'DsInfo1
        '
        Me.DsInfo1.DataSetName = "daInfo"
        Me.DsInfo1.Locale = New System.Globalization.CultureInfo("nl-NL")
        Me.DsInfo1.Namespace = "http://www.tempuri.org/daInfo.xsd"
        '
        'lblImdb
        '
        Me.lblImdb.BackColor = System.Drawing.Color.Transparent
        Me.lblImdb.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblImdb.ForeColor = System.Drawing.Color.White
        Me.lblImdb.Location = New System.Drawing.Point(16, 72)
        Me.lblImdb.Name = "lblImdb"
        Me.lblImdb.Size = New System.Drawing.Size(56, 16)
        Me.lblImdb.TabIndex = 12
        Me.lblImdb.Text = "Imdb :"
        '
        'txtImdb
        '
        Me.txtImdb.Location = New System.Drawing.Point(104, 72)
        Me.txtImdb.Name = "txtImdb"
        Me.txtImdb.Size = New System.Drawing.Size(64, 20)
        Me.txtImdb.TabIndex = 0
        Me.txtImdb.Text = ""
        '
        'btnImbdLink
        '
        Me.btnImbdLink.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnImbdLink.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnImbdLink.ForeColor = System.Drawing.Color.Purple
        Me.btnImbdLink.Location = New System.Drawing.Point(208, 72)
        Me.btnImbdLink.Name = "btnImbdLink"
        Me.btnImbdLink.TabIndex = 1
        Me.btnImbdLink.Text = "Imdb site"
        '
        'lblAuthor
        '
        Me.lblAuthor.BackColor = System.Drawing.Color.Transparent
        Me.lblAuthor.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAuthor.ForeColor = System.Drawing.Color.White
        Me.lblAuthor.Location = New System.Drawing.Point(16, 136)
        Me.lblAuthor.Name = "lblAuthor"
        Me.lblAuthor.Size = New System.Drawing.Size(64, 16)
        Me.lblAuthor.TabIndex = 14
        Me.lblAuthor.Text = "Author :"
        '
        'txtAuthor
        '
        Me.txtAuthor.Location = New System.Drawing.Point(104, 136)
        Me.txtAuthor.Name = "txtAuthor"
        Me.txtAuthor.Size = New System.Drawing.Size(160, 20)
        Me.txtAuthor.TabIndex = 3
        Me.txtAuthor.Text = ""
        '
        'lblScreenwriter
        '
        Me.lblScreenwriter.BackColor = System.Drawing.Color.Transparent
        Me.lblScreenwriter.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblScreenwriter.ForeColor = System.Drawing.Color.White
        Me.lblScreenwriter.Location = New System.Drawing.Point(16, 168)
        Me.lblScreenwriter.Name = "lblScreenwriter"
        Me.lblScreenwriter.Size = New System.Drawing.Size(96, 16)
        Me.lblScreenwriter.TabIndex = 15
        Me.lblScreenwriter.Text = "Screenwrtr :"
        '
        'txtScreenwriter
        '
        Me.txtScreenwriter.Location = New System.Drawing.Point(104, 168)
        Me.txtScreenwriter.Name = "txtScreenwriter"
        Me.txtScreenwriter.Size = New System.Drawing.Size(160, 20)
        Me.txtScreenwriter.TabIndex = 4
        Me.txtScreenwriter.Text = ""
        '
        'lblActorOne
        '
        Me.lblActorOne.BackColor = System.Drawing.Color.Transparent
        Me.lblActorOne.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActorOne.ForeColor = System.Drawing.Color.White
        Me.lblActorOne.Location = New System.Drawing.Point(16, 200)
        Me.lblActorOne.Name = "lblActorOne"
        Me.lblActorOne.Size = New System.Drawing.Size(96, 16)
        Me.lblActorOne.TabIndex = 16
        Me.lblActorOne.Text = "Actor 1 :"
        '
        'lblActorTwo
        '
        Me.lblActorTwo.BackColor = System.Drawing.Color.Transparent
        Me.lblActorTwo.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActorTwo.ForeColor = System.Drawing.Color.White
        Me.lblActorTwo.Location = New System.Drawing.Point(16, 232)
        Me.lblActorTwo.Name = "lblActorTwo"
        Me.lblActorTwo.Size = New System.Drawing.Size(80, 16)
        Me.lblActorTwo.TabIndex = 17
        Me.lblActorTwo.Text = "Actor 2 :"
        '
        'lblActorThree
        '
        Me.lblActorThree.BackColor = System.Drawing.Color.Transparent
        Me.lblActorThree.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActorThree.ForeColor = System.Drawing.Color.White
        Me.lblActorThree.Location = New System.Drawing.Point(16, 264)
        Me.lblActorThree.Name = "lblActorThree"
        Me.lblActorThree.Size = New System.Drawing.Size(80, 16)
        Me.lblActorThree.TabIndex = 18
        Me.lblActorThree.Text = "Actor 3 :"
        '
        'txtActorOne
        '
        Me.txtActorOne.Location = New System.Drawing.Point(104, 200)
        Me.txtActorOne.Name = "txtActorOne"
        Me.txtActorOne.Size = New System.Drawing.Size(160, 20)
        Me.txtActorOne.TabIndex = 5
        Me.txtActorOne.Text = ""
        '
        'txtActorTwo
        '
        Me.txtActorTwo.Location = New System.Drawing.Point(104, 232)
        Me.txtActorTwo.Name = "txtActorTwo"
        Me.txtActorTwo.Size = New System.Drawing.Size(160, 20)
        Me.txtActorTwo.TabIndex = 6
        Me.txtActorTwo.Text = ""
        '
        'txtActorThree
        '
        Me.txtActorThree.Location = New System.Drawing.Point(104, 264)
        Me.txtActorThree.Name = "txtActorThree"
        Me.txtActorThree.Size = New System.Drawing.Size(160, 20)
        Me.txtActorThree.TabIndex = 7
        Me.txtActorThree.Text = ""
        '
        'lblLenght
        '
        Me.lblLenght.BackColor = System.Drawing.Color.Transparent
        Me.lblLenght.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLenght.ForeColor = System.Drawing.Color.White
        Me.lblLenght.Location = New System.Drawing.Point(16, 296)
        Me.lblLenght.Name = "lblLenght"
        Me.lblLenght.Size = New System.Drawing.Size(72, 24)
        Me.lblLenght.TabIndex = 19
        Me.lblLenght.Text = "Lenght :"
        '
        'txtLength
        '
        Me.txtLength.Location = New System.Drawing.Point(104, 296)
        Me.txtLength.Name = "txtLength"
        Me.txtLength.TabIndex = 8
        Me.txtLength.Text = "0"
        '
        'daInfo
        '
        Me.daInfo.DeleteCommand = Me.OleDbDeleteCommand1
        Me.daInfo.InsertCommand = Me.OleDbInsertCommand1
        Me.daInfo.SelectCommand = Me.OleDbSelectCommand1
        Me.daInfo.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Info", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("IDTitle", "IDTitle"), New System.Data.Common.DataColumnMapping("Imdb", "Imdb"), New System.Data.Common.DataColumnMapping("Director", "Director"), New System.Data.Common.DataColumnMapping("Author", "Author"), New System.Data.Common.DataColumnMapping("ScreenWriter", "ScreenWriter"), New System.Data.Common.DataColumnMapping("Main Actor one", "Main Actor one"), New System.Data.Common.DataColumnMapping("Main Actor three", "Main Actor three"), New System.Data.Common.DataColumnMapping("Main Actor two", "Main Actor two"), New System.Data.Common.DataColumnMapping("Length", "Length")})})
        Me.daInfo.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM Info WHERE (IDTitle = ?) AND (Author = ? OR ? IS NULL AND Author IS NU" & _
        "LL) AND (Director = ? OR ? IS NULL AND Director IS NULL) AND (Imdb = ? OR ? IS N" & _
        "ULL AND Imdb IS NULL) AND (Length = ? OR ? IS NULL AND Length IS NULL) AND ([Mai" & _
        "n Actor one] = ? OR ? IS NULL AND [Main Actor one] IS NULL) AND ([Main Actor thr" & _
        "ee] = ? OR ? IS NULL AND [Main Actor three] IS NULL) AND ([Main Actor two] = ? O" & _
        "R ? IS NULL AND [Main Actor two] IS NULL) AND (ScreenWriter = ? OR ? IS NULL AND" & _
        " ScreenWriter IS NULL)"
        Me.OleDbDeleteCommand1.Connection = Me.OleDbConnection1
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_IDTitle", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IDTitle", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Author", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Author", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Author1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Author", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Imdb", System.Data.OleDb.OleDbType.VarWChar, 7, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Imdb", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Imdb1", System.Data.OleDb.OleDbType.VarWChar, 7, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Imdb", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Length", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Length", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Length1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Length", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Main_Actor_one", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Main Actor one", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Main_Actor_one1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Main Actor one", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Main_Actor_three", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Main Actor three", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Main_Actor_three1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Main Actor three", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Main_Actor_two", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Main Actor two", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Main_Actor_two1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Main Actor two", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ScreenWriter", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ScreenWriter", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ScreenWriter1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ScreenWriter", System.Data.DataRowVersion.Original, Nothing))
        '
        'OleDbConnection1
        '
        Me.OleDbConnection1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Password=""""" & _
        ";User ID=Admin;Data Source=VideoDat.mdb;Mode=Share Deny None;Extended Properties=" & _
        """"";Jet OLEDB:System database="""";Jet OLEDB:Registry Path="""";Jet OLEDB:Databas" & _
        "e Password="""";Jet OLEDB:Engine Type=5;Jet OLEDB:Database Locking Mode=1;Jet OL" & _
        "EDB:Global Partial Bulk Ops=2;Jet OLEDB:Global Bulk Transactions=1;Jet OLEDB:New" & _
        " Database Password="""";Jet OLEDB:Create System Database=False;Jet OLEDB:Encrypt" & _
        " Database=False;Jet OLEDB:Don't Copy Locale on Compact=False;Jet OLEDB:Compact W" & _
        "ithout Replica Repair=False;Jet OLEDB:SFP=False"
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO Info(IDTitle, Imdb, Director, Author, ScreenWriter, [Main Actor one]," & _
        " [Main Actor three], [Main Actor two], Length) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?" & _
        ")"
        Me.OleDbInsertCommand1.Connection = Me.OleDbConnection1
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("IDTitle", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IDTitle", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Imdb", System.Data.OleDb.OleDbType.VarWChar, 7, "Imdb"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Director", System.Data.OleDb.OleDbType.VarWChar, 50, "Director"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Author", System.Data.OleDb.OleDbType.VarWChar, 50, "Author"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ScreenWriter", System.Data.OleDb.OleDbType.VarWChar, 50, "ScreenWriter"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Main_Actor_one", System.Data.OleDb.OleDbType.VarWChar, 50, "Main Actor one"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Main_Actor_three", System.Data.OleDb.OleDbType.VarWChar, 50, "Main Actor three"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Main_Actor_two", System.Data.OleDb.OleDbType.VarWChar, 50, "Main Actor two"))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Length", System.Data.OleDb.OleDbType.VarWChar, 50, "Length"))
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT IDTitle, Imdb, Director, Author, ScreenWriter, [Main Actor one], [Main Act" & _
        "or three], [Main Actor two], Length FROM Info"
        Me.OleDbSelectCommand1.Connection = Me.OleDbConnection1
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE Info SET IDTitle = ?, Imdb = ?, Director = ?, Author = ?, ScreenWriter = ?" & _
        ", [Main Actor one] = ?, [Main Actor three] = ?, [Main Actor two] = ?, Length = ?" & _
        " WHERE (IDTitle = ?) AND (Author = ? OR ? IS NULL AND Author IS NULL) AND (Direc" & _
        "tor = ? OR ? IS NULL AND Director IS NULL) AND (Imdb = ? OR ? IS NULL AND Imdb I" & _
        "S NULL) AND (Length = ? OR ? IS NULL AND Length IS NULL) AND ([Main Actor one] =" & _
        " ? OR ? IS NULL AND [Main Actor one] IS NULL) AND ([Main Actor three] = ? OR ? IS" & _
        " NULL AND [Main Actor three] IS NULL) AND ([Main Actor two] = ? OR ? IS NULL AND" & _
        " [Main Actor two] IS NULL) AND (ScreenWriter = ? OR ? IS NULL AND ScreenWriter IS" & _
        " NULL)"
        Me.OleDbUpdateCommand1.Connection = Me.OleDbConnection1
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("IDTitle", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IDTitle", System.Data.DataRowVersion.Current, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Imdb", System.Data.OleDb.OleDbType.VarWChar, 7, "Imdb"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Director", System.Data.OleDb.OleDbType.VarWChar, 50, "Director"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Author", System.Data.OleDb.OleDbType.VarWChar, 50, "Author"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("ScreenWriter", System.Data.OleDb.OleDbType.VarWChar, 50, "ScreenWriter"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Main_Actor_one", System.Data.OleDb.OleDbType.VarWChar, 50, "Main Actor one"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Main_Actor_three", System.Data.OleDb.OleDbType.VarWChar, 50, "Main Actor three"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Main_Actor_two", System.Data.OleDb.OleDbType.VarWChar, 50, "Main Actor two"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Length", System.Data.OleDb.OleDbType.VarWChar, 50, "Length"))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_IDTitle", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(10, Byte), CType(0, Byte), "IDTitle", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Author", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Author", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Author1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Author", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Director1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Director", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Imdb", System.Data.OleDb.OleDbType.VarWChar, 7, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Imdb", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Imdb1", System.Data.OleDb.OleDbType.VarWChar, 7, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Imdb", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Length", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Length", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Length1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Length", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Main_Actor_one", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Main Actor one", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Main_Actor_one1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Main Actor one", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Main_Actor_three", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Main Actor three", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Main_Actor_three1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Main Actor three", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Main_Actor_two", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Main Actor two", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_Main_Actor_two1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "Main Actor two", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ScreenWriter", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ScreenWriter", System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter("Original_ScreenWriter1", System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ScreenWriter", System.Data.DataRowVersion.Original, Nothing))
        '
        'txtTitle
        '
        Me.txtTitle.Location = New System.Drawing.Point(104, 16)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.ReadOnly = True
        Me.txtTitle.Size = New System.Drawing.Size(232, 20)
        Me.txtTitle.TabIndex = 20
        Me.txtTitle.Text = ""
        '
        'lblCopy
        '
        Me.lblCopy.BackColor = System.Drawing.Color.Transparent
        Me.lblCopy.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCopy.ForeColor = System.Drawing.Color.Red
        Me.lblCopy.Location = New System.Drawing.Point(104, 40)
        Me.lblCopy.Name = "lblCopy"
        Me.lblCopy.Size = New System.Drawing.Size(232, 16)
        Me.lblCopy.TabIndex = 21
        '
        'InfoForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(360, 430)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblCopy, Me.txtTitle, Me.txtLength, Me.lblLenght, Me.txtActorThree, Me.txtActorTwo, Me.txtActorOne, Me.lblActorThree, Me.lblActorTwo, Me.lblActorOne, Me.txtScreenwriter, Me.lblScreenwriter, Me.txtAuthor, Me.lblAuthor, Me.btnImbdLink, Me.txtImdb, Me.lblImdb, Me.txtDirector, Me.lblDirector, Me.btnReturn, Me.lblTitleHead})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "InfoForm"
        Me.Text = "Information"
        CType(Me.DsInfo1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
