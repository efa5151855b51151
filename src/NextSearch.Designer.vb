Partial Class NextSearch
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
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
        Me.components = New System.ComponentModel.Container
        Me.btnSNext = New System.Windows.Forms.Button
        Me.btnSStop = New System.Windows.Forms.Button
        Me.lblstrSearch = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'btnSNext
        '
        Me.btnSNext.BackColor = System.Drawing.Color.AliceBlue
        Me.btnSNext.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSNext.ForeColor = System.Drawing.Color.Purple
        Me.btnSNext.Location = New System.Drawing.Point(112, 40)
        Me.btnSNext.Name = "btnSNext"
        Me.btnSNext.Size = New System.Drawing.Size(64, 32)
        Me.btnSNext.TabIndex = 0
        Me.btnSNext.Text = "Next"
        '
        'btnSStop
        '
        Me.btnSStop.BackColor = System.Drawing.Color.AliceBlue
        Me.btnSStop.Font = New System.Drawing.Font("Comic Sans MS", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSStop.ForeColor = System.Drawing.Color.Purple
        Me.btnSStop.Location = New System.Drawing.Point(8, 40)
        Me.btnSStop.Name = "btnSStop"
        Me.btnSStop.Size = New System.Drawing.Size(64, 32)
        Me.btnSStop.TabIndex = 1
        Me.btnSStop.Text = "Stop"
        '
        'lblstrSearch
        '
        Me.lblstrSearch.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblstrSearch.Location = New System.Drawing.Point(8, 8)
        Me.lblstrSearch.Name = "lblstrSearch"
        Me.lblstrSearch.Size = New System.Drawing.Size(168, 24)
        Me.lblstrSearch.TabIndex = 2
        '
        'NextSearch
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(182, 80)
        Me.ControlBox = False
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblstrSearch, Me.btnSStop, Me.btnSNext})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Location = New System.Drawing.Point(20, 20)
        Me.MaximizeBox = False
        Me.Name = "NextSearch"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Searching..."
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnSNext As System.Windows.Forms.Button
    Friend WithEvents btnSStop As System.Windows.Forms.Button
    Friend WithEvents lblstrSearch As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
