<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.MainTableLayoutPanel = New System.Windows.Forms.TableLayoutPanel
        Me.ZustandLabel = New System.Windows.Forms.Label
        Me.EndeButton = New System.Windows.Forms.Button
        Me.PauseButton = New System.Windows.Forms.Button
        Me.StartButton = New System.Windows.Forms.Button
        Me.RaumGroupBox = New System.Windows.Forms.GroupBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.RaumComboBox = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.EtageComboBox = New System.Windows.Forms.ComboBox
        Me.GebaeudeComboBox = New System.Windows.Forms.ComboBox
        Me.MainStatusStrip = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ZeitToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.TimeToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.PruefTimer = New System.Windows.Forms.Timer(Me.components)
        Me.MainToolStrip = New System.Windows.Forms.ToolStrip
        Me.HausToolStripLabel = New System.Windows.Forms.ToolStripLabel
        Me.HausToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.SAPToolStripLabel = New System.Windows.Forms.ToolStripLabel
        Me.MainTableLayoutPanel.SuspendLayout()
        Me.RaumGroupBox.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.MainStatusStrip.SuspendLayout()
        Me.MainToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'MainTableLayoutPanel
        '
        Me.MainTableLayoutPanel.ColumnCount = 8
        Me.MainTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.MainTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.MainTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.MainTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.MainTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.MainTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.MainTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.MainTableLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.MainTableLayoutPanel.Controls.Add(Me.ZustandLabel, 1, 2)
        Me.MainTableLayoutPanel.Controls.Add(Me.EndeButton, 5, 4)
        Me.MainTableLayoutPanel.Controls.Add(Me.PauseButton, 3, 4)
        Me.MainTableLayoutPanel.Controls.Add(Me.StartButton, 1, 4)
        Me.MainTableLayoutPanel.Controls.Add(Me.RaumGroupBox, 0, 0)
        Me.MainTableLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainTableLayoutPanel.Location = New System.Drawing.Point(0, 25)
        Me.MainTableLayoutPanel.Name = "MainTableLayoutPanel"
        Me.MainTableLayoutPanel.RowCount = 6
        Me.MainTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 58.33333!))
        Me.MainTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.MainTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.MainTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 41.66667!))
        Me.MainTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.MainTableLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 8.0!))
        Me.MainTableLayoutPanel.Size = New System.Drawing.Size(465, 175)
        Me.MainTableLayoutPanel.TabIndex = 0
        '
        'ZustandLabel
        '
        Me.ZustandLabel.BackColor = System.Drawing.Color.Transparent
        Me.MainTableLayoutPanel.SetColumnSpan(Me.ZustandLabel, 6)
        Me.ZustandLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZustandLabel.Location = New System.Drawing.Point(61, 58)
        Me.ZustandLabel.Name = "ZustandLabel"
        Me.ZustandLabel.Size = New System.Drawing.Size(330, 38)
        Me.ZustandLabel.TabIndex = 5
        Me.ZustandLabel.Text = "Zeit läuft!"
        Me.ZustandLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'EndeButton
        '
        Me.MainTableLayoutPanel.SetColumnSpan(Me.EndeButton, 2)
        Me.EndeButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EndeButton.Image = My.Resources.Resources.Go
        Me.EndeButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.EndeButton.Location = New System.Drawing.Point(293, 119)
        Me.EndeButton.Name = "EndeButton"
        Me.EndeButton.Size = New System.Drawing.Size(110, 44)
        Me.EndeButton.TabIndex = 5
        Me.EndeButton.Text = "Ende"
        Me.EndeButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.EndeButton.UseVisualStyleBackColor = True
        '
        'PauseButton
        '
        Me.PauseButton.BackColor = System.Drawing.Color.LightBlue
        Me.MainTableLayoutPanel.SetColumnSpan(Me.PauseButton, 2)
        Me.PauseButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PauseButton.Image = My.Resources.Resources.PauseHS
        Me.PauseButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.PauseButton.Location = New System.Drawing.Point(177, 119)
        Me.PauseButton.Name = "PauseButton"
        Me.PauseButton.Size = New System.Drawing.Size(110, 44)
        Me.PauseButton.TabIndex = 4
        Me.PauseButton.Text = "Pause"
        Me.PauseButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.PauseButton.UseVisualStyleBackColor = False
        '
        'StartButton
        '
        Me.MainTableLayoutPanel.SetColumnSpan(Me.StartButton, 2)
        Me.StartButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartButton.Image = My.Resources.Resources.PlayHS
        Me.StartButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.StartButton.Location = New System.Drawing.Point(61, 119)
        Me.StartButton.Name = "StartButton"
        Me.StartButton.Size = New System.Drawing.Size(110, 44)
        Me.StartButton.TabIndex = 3
        Me.StartButton.Text = "Start"
        Me.StartButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.StartButton.UseVisualStyleBackColor = True
        '
        'RaumGroupBox
        '
        Me.MainTableLayoutPanel.SetColumnSpan(Me.RaumGroupBox, 8)
        Me.RaumGroupBox.Controls.Add(Me.TableLayoutPanel1)
        Me.RaumGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RaumGroupBox.Location = New System.Drawing.Point(3, 3)
        Me.RaumGroupBox.Name = "RaumGroupBox"
        Me.MainTableLayoutPanel.SetRowSpan(Me.RaumGroupBox, 2)
        Me.RaumGroupBox.Size = New System.Drawing.Size(459, 52)
        Me.RaumGroupBox.TabIndex = 6
        Me.RaumGroupBox.TabStop = False
        Me.RaumGroupBox.Text = "Raum auswählen"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 6
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.RaumComboBox, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.EtageComboBox, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.GebaeudeComboBox, 1, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 16)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(453, 33)
        Me.TableLayoutPanel1.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Location = New System.Drawing.Point(164, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(38, 33)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Etage:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Location = New System.Drawing.Point(3, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 33)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Gebäude:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'RaumComboBox
        '
        Me.RaumComboBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RaumComboBox.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RaumComboBox.FormattingEnabled = True
        Me.RaumComboBox.Location = New System.Drawing.Point(353, 3)
        Me.RaumComboBox.Name = "RaumComboBox"
        Me.RaumComboBox.Size = New System.Drawing.Size(97, 25)
        Me.RaumComboBox.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Location = New System.Drawing.Point(309, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 33)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Raum:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'EtageComboBox
        '
        Me.EtageComboBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.EtageComboBox.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EtageComboBox.FormattingEnabled = True
        Me.EtageComboBox.Location = New System.Drawing.Point(208, 3)
        Me.EtageComboBox.Name = "EtageComboBox"
        Me.EtageComboBox.Size = New System.Drawing.Size(95, 25)
        Me.EtageComboBox.TabIndex = 1
        '
        'GebaeudeComboBox
        '
        Me.GebaeudeComboBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GebaeudeComboBox.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GebaeudeComboBox.FormattingEnabled = True
        Me.GebaeudeComboBox.Location = New System.Drawing.Point(63, 3)
        Me.GebaeudeComboBox.Name = "GebaeudeComboBox"
        Me.GebaeudeComboBox.Size = New System.Drawing.Size(95, 25)
        Me.GebaeudeComboBox.TabIndex = 0
        '
        'MainStatusStrip
        '
        Me.MainStatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ZeitToolStripStatusLabel, Me.TimeToolStripStatusLabel})
        Me.MainStatusStrip.Location = New System.Drawing.Point(0, 200)
        Me.MainStatusStrip.Name = "MainStatusStrip"
        Me.MainStatusStrip.Size = New System.Drawing.Size(465, 22)
        Me.MainStatusStrip.TabIndex = 2
        Me.MainStatusStrip.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(91, 17)
        Me.ToolStripStatusLabel1.Text = "Zeit (Minuten):"
        '
        'ZeitToolStripStatusLabel
        '
        Me.ZeitToolStripStatusLabel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZeitToolStripStatusLabel.Name = "ZeitToolStripStatusLabel"
        Me.ZeitToolStripStatusLabel.Size = New System.Drawing.Size(29, 17)
        Me.ZeitToolStripStatusLabel.Text = "000"
        '
        'TimeToolStripStatusLabel
        '
        Me.TimeToolStripStatusLabel.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimeToolStripStatusLabel.Name = "TimeToolStripStatusLabel"
        Me.TimeToolStripStatusLabel.Size = New System.Drawing.Size(330, 17)
        Me.TimeToolStripStatusLabel.Spring = True
        Me.TimeToolStripStatusLabel.Text = "00:00:00"
        Me.TimeToolStripStatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PruefTimer
        '
        Me.PruefTimer.Enabled = True
        Me.PruefTimer.Interval = 500
        '
        'MainToolStrip
        '
        Me.MainToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HausToolStripLabel, Me.HausToolStripButton, Me.ToolStripSeparator1, Me.SAPToolStripLabel})
        Me.MainToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.MainToolStrip.Name = "MainToolStrip"
        Me.MainToolStrip.Size = New System.Drawing.Size(465, 25)
        Me.MainToolStrip.TabIndex = 3
        Me.MainToolStrip.Text = "ToolStrip1"
        '
        'HausToolStripLabel
        '
        Me.HausToolStripLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HausToolStripLabel.Name = "HausToolStripLabel"
        Me.HausToolStripLabel.Size = New System.Drawing.Size(89, 22)
        Me.HausToolStripLabel.Text = "Krh. Musterstadt"
        '
        'HausToolStripButton
        '
        Me.HausToolStripButton.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.HausToolStripButton.Image = My.Resources.Resources.RelationshipsHS
        Me.HausToolStripButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.HausToolStripButton.Name = "HausToolStripButton"
        Me.HausToolStripButton.Size = New System.Drawing.Size(94, 22)
        Me.HausToolStripButton.Text = "&Haus ändern"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'SAPToolStripLabel
        '
        Me.SAPToolStripLabel.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SAPToolStripLabel.Name = "SAPToolStripLabel"
        Me.SAPToolStripLabel.Size = New System.Drawing.Size(113, 22)
        Me.SAPToolStripLabel.Text = "KR-MUS-A0-EG-45"
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(465, 222)
        Me.Controls.Add(Me.MainTableLayoutPanel)
        Me.Controls.Add(Me.MainToolStrip)
        Me.Controls.Add(Me.MainStatusStrip)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Prüfzeiten"
        Me.MainTableLayoutPanel.ResumeLayout(False)
        Me.RaumGroupBox.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.MainStatusStrip.ResumeLayout(False)
        Me.MainStatusStrip.PerformLayout()
        Me.MainToolStrip.ResumeLayout(False)
        Me.MainToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MainTableLayoutPanel As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents MainStatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents PruefTimer As System.Windows.Forms.Timer
    Friend WithEvents StartButton As System.Windows.Forms.Button
    Friend WithEvents PauseButton As System.Windows.Forms.Button
    Friend WithEvents EndeButton As System.Windows.Forms.Button
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ZeitToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents TimeToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ZustandLabel As System.Windows.Forms.Label
    Friend WithEvents MainToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents HausToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents HausToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents RaumGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents GebaeudeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents EtageComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SAPToolStripLabel As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RaumComboBox As System.Windows.Forms.ComboBox

End Class
