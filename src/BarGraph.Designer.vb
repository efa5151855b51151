<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BarGraph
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

    Friend WithEvents rbtMedia As System.Windows.Forms.RadioButton
    Friend WithEvents rbtSubTitle As System.Windows.Forms.RadioButton
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents rbtRating As System.Windows.Forms.RadioButton
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents rbtGenre As System.Windows.Forms.RadioButton
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnReturn As System.Windows.Forms.Button
    Friend WithEvents picGraph1 As System.Windows.Forms.PictureBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(BarGraph))
        Me.picGraph1 = New System.Windows.Forms.PictureBox()
        Me.rbtGenre = New System.Windows.Forms.RadioButton()
        Me.rbtRating = New System.Windows.Forms.RadioButton()
        Me.rbtSubTitle = New System.Windows.Forms.RadioButton()
        Me.rbtMedia = New System.Windows.Forms.RadioButton()
        Me.btnReturn = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.SuspendLayout()
        '
        'picGraph1
        '
        Me.picGraph1.Location = New System.Drawing.Point(48, 40)
        Me.picGraph1.Name = "picGraph1"
        Me.picGraph1.Size = New System.Drawing.Size(500, 320)
        Me.picGraph1.TabIndex = 0
        Me.picGraph1.TabStop = False
        '
        'rbtGenre
        '
        Me.rbtGenre.BackColor = System.Drawing.Color.Transparent
        Me.rbtGenre.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtGenre.ForeColor = System.Drawing.Color.White
        Me.rbtGenre.Location = New System.Drawing.Point(48, 384)
        Me.rbtGenre.Name = "rbtGenre"
        Me.rbtGenre.TabIndex = 1
        Me.rbtGenre.Text = "Genre"
        '
        'rbtRating
        '
        Me.rbtRating.BackColor = System.Drawing.Color.Transparent
        Me.rbtRating.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtRating.ForeColor = System.Drawing.Color.White
        Me.rbtRating.Location = New System.Drawing.Point(184, 384)
        Me.rbtRating.Name = "rbtRating"
        Me.rbtRating.TabIndex = 2
        Me.rbtRating.Text = "Rating"
        '
        'rbtSubTitle
        '
        Me.rbtSubTitle.BackColor = System.Drawing.Color.Transparent
        Me.rbtSubTitle.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtSubTitle.ForeColor = System.Drawing.Color.White
        Me.rbtSubTitle.Location = New System.Drawing.Point(320, 384)
        Me.rbtSubTitle.Name = "rbtSubTitle"
        Me.rbtSubTitle.TabIndex = 3
        Me.rbtSubTitle.Text = "SubTitle"
        '
        'rbtMedia
        '
        Me.rbtMedia.BackColor = System.Drawing.Color.Transparent
        Me.rbtMedia.Checked = True
        Me.rbtMedia.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtMedia.ForeColor = System.Drawing.Color.White
        Me.rbtMedia.Location = New System.Drawing.Point(448, 384)
        Me.rbtMedia.Name = "rbtMedia"
        Me.rbtMedia.TabIndex = 4
        Me.rbtMedia.TabStop = True
        Me.rbtMedia.Text = "Media"
        '
        'btnReturn
        '
        Me.btnReturn.BackColor = System.Drawing.Color.AliceBlue
        Me.btnReturn.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReturn.ForeColor = System.Drawing.Color.Purple
        Me.btnReturn.Location = New System.Drawing.Point(472, 424)
        Me.btnReturn.Name = "btnReturn"
        Me.btnReturn.Size = New System.Drawing.Size(75, 32)
        Me.btnReturn.TabIndex = 5
        Me.btnReturn.Text = "Return"
        '
        'btnPrint
        '
        Me.btnPrint.BackColor = System.Drawing.Color.AliceBlue
        Me.btnPrint.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.ForeColor = System.Drawing.Color.Purple
        Me.btnPrint.Location = New System.Drawing.Point(368, 424)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 32)
        Me.btnPrint.TabIndex = 6
        Me.btnPrint.Text = "Print"
        '
        'BarGraph
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(624, 470)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnPrint, Me.btnReturn, Me.rbtMedia, Me.rbtSubTitle, Me.rbtRating, Me.rbtGenre, Me.picGraph1})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "BarGraph"
        Me.Text = "BarGraph"
        Me.ResumeLayout(False)

    End Sub

End Class
