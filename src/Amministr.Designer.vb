<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Amministr
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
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

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Amministr))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MalteAMMCB = New System.Windows.Forms.ComboBox()
        Me.RetiAMMCB = New System.Windows.Forms.ComboBox()
        Me.AggMaltaBT = New System.Windows.Forms.Button()
        Me.AggMaltaTB = New System.Windows.Forms.TextBox()
        Me.FileSystemWatcher1 = New System.IO.FileSystemWatcher()
        Me.MalteGB = New System.Windows.Forms.GroupBox()
        Me.ClrMaltaBT = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ClrReteBT = New System.Windows.Forms.Button()
        Me.AggRetiBT = New System.Windows.Forms.Button()
        Me.AggRetiTB = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SaveBT = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CMBclrBT = New System.Windows.Forms.Button()
        Me.CMBAddBT = New System.Windows.Forms.Button()
        Me.ResComboTB = New System.Windows.Forms.TextBox()
        Me.CMBattCB = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.VersTBAMM = New System.Windows.Forms.TextBox()
        CType(Me.FileSystemWatcher1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MalteGB.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "Malte correnti:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Reti correnti:"
        '
        'MalteAMMCB
        '
        Me.MalteAMMCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MalteAMMCB.FormattingEnabled = True
        Me.MalteAMMCB.Location = New System.Drawing.Point(14, 39)
        Me.MalteAMMCB.Name = "MalteAMMCB"
        Me.MalteAMMCB.Size = New System.Drawing.Size(200, 21)
        Me.MalteAMMCB.TabIndex = 13
        '
        'RetiAMMCB
        '
        Me.RetiAMMCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.RetiAMMCB.FormattingEnabled = True
        Me.RetiAMMCB.Location = New System.Drawing.Point(13, 39)
        Me.RetiAMMCB.Name = "RetiAMMCB"
        Me.RetiAMMCB.Size = New System.Drawing.Size(200, 21)
        Me.RetiAMMCB.TabIndex = 14
        '
        'AggMaltaBT
        '
        Me.AggMaltaBT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AggMaltaBT.Location = New System.Drawing.Point(60, 132)
        Me.AggMaltaBT.Name = "AggMaltaBT"
        Me.AggMaltaBT.Size = New System.Drawing.Size(110, 23)
        Me.AggMaltaBT.TabIndex = 15
        Me.AggMaltaBT.Text = "Aggiungi malta"
        Me.AggMaltaBT.UseVisualStyleBackColor = True
        '
        'AggMaltaTB
        '
        Me.AggMaltaTB.Location = New System.Drawing.Point(14, 97)
        Me.AggMaltaTB.Name = "AggMaltaTB"
        Me.AggMaltaTB.Size = New System.Drawing.Size(200, 20)
        Me.AggMaltaTB.TabIndex = 16
        '
        'FileSystemWatcher1
        '
        Me.FileSystemWatcher1.EnableRaisingEvents = True
        Me.FileSystemWatcher1.SynchronizingObject = Me
        '
        'MalteGB
        '
        Me.MalteGB.Controls.Add(Me.ClrMaltaBT)
        Me.MalteGB.Controls.Add(Me.AggMaltaTB)
        Me.MalteGB.Controls.Add(Me.MalteAMMCB)
        Me.MalteGB.Controls.Add(Me.AggMaltaBT)
        Me.MalteGB.Controls.Add(Me.Label3)
        Me.MalteGB.Controls.Add(Me.Label1)
        Me.MalteGB.Location = New System.Drawing.Point(18, 43)
        Me.MalteGB.Name = "MalteGB"
        Me.MalteGB.Size = New System.Drawing.Size(230, 191)
        Me.MalteGB.TabIndex = 17
        Me.MalteGB.TabStop = False
        Me.MalteGB.Text = "Malte"
        '
        'ClrMaltaBT
        '
        Me.ClrMaltaBT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ClrMaltaBT.Location = New System.Drawing.Point(60, 162)
        Me.ClrMaltaBT.Name = "ClrMaltaBT"
        Me.ClrMaltaBT.Size = New System.Drawing.Size(110, 23)
        Me.ClrMaltaBT.TabIndex = 17
        Me.ClrMaltaBT.Text = "Cancella malta"
        Me.ClrMaltaBT.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(11, 79)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(113, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Immettere nome malta:"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ClrReteBT)
        Me.GroupBox1.Controls.Add(Me.AggRetiBT)
        Me.GroupBox1.Controls.Add(Me.AggRetiTB)
        Me.GroupBox1.Controls.Add(Me.RetiAMMCB)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Location = New System.Drawing.Point(255, 43)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(230, 191)
        Me.GroupBox1.TabIndex = 18
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Reti"
        '
        'ClrReteBT
        '
        Me.ClrReteBT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ClrReteBT.Location = New System.Drawing.Point(61, 161)
        Me.ClrReteBT.Name = "ClrReteBT"
        Me.ClrReteBT.Size = New System.Drawing.Size(110, 23)
        Me.ClrReteBT.TabIndex = 17
        Me.ClrReteBT.Text = "Cancella Rete"
        Me.ClrReteBT.UseVisualStyleBackColor = True
        '
        'AggRetiBT
        '
        Me.AggRetiBT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.AggRetiBT.Location = New System.Drawing.Point(61, 132)
        Me.AggRetiBT.Name = "AggRetiBT"
        Me.AggRetiBT.Size = New System.Drawing.Size(110, 23)
        Me.AggRetiBT.TabIndex = 16
        Me.AggRetiBT.Text = "Aggiungi Rete"
        Me.AggRetiBT.UseVisualStyleBackColor = True
        '
        'AggRetiTB
        '
        Me.AggRetiTB.Location = New System.Drawing.Point(13, 95)
        Me.AggRetiTB.Name = "AggRetiTB"
        Me.AggRetiTB.Size = New System.Drawing.Size(200, 20)
        Me.AggRetiTB.TabIndex = 15
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 79)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(106, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Immettere nome rete:"
        '
        'SaveBT
        '
        Me.SaveBT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SaveBT.Location = New System.Drawing.Point(132, 377)
        Me.SaveBT.Name = "SaveBT"
        Me.SaveBT.Size = New System.Drawing.Size(227, 25)
        Me.SaveBT.TabIndex = 19
        Me.SaveBT.Text = "Salva modifiche"
        Me.SaveBT.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CMBclrBT)
        Me.GroupBox2.Controls.Add(Me.CMBAddBT)
        Me.GroupBox2.Controls.Add(Me.ResComboTB)
        Me.GroupBox2.Controls.Add(Me.CMBattCB)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Location = New System.Drawing.Point(18, 249)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(467, 113)
        Me.GroupBox2.TabIndex = 18
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Resistenza COMBO"
        '
        'CMBclrBT
        '
        Me.CMBclrBT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CMBclrBT.Location = New System.Drawing.Point(334, 81)
        Me.CMBclrBT.Name = "CMBclrBT"
        Me.CMBclrBT.Size = New System.Drawing.Size(110, 23)
        Me.CMBclrBT.TabIndex = 17
        Me.CMBclrBT.Text = "Cancella COMBO"
        Me.CMBclrBT.UseVisualStyleBackColor = True
        '
        'CMBAddBT
        '
        Me.CMBAddBT.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CMBAddBT.Location = New System.Drawing.Point(218, 81)
        Me.CMBAddBT.Name = "CMBAddBT"
        Me.CMBAddBT.Size = New System.Drawing.Size(110, 23)
        Me.CMBAddBT.TabIndex = 16
        Me.CMBAddBT.Text = "Aggiungi COMBO"
        Me.CMBAddBT.UseVisualStyleBackColor = True
        '
        'ResComboTB
        '
        Me.ResComboTB.Location = New System.Drawing.Point(9, 84)
        Me.ResComboTB.Name = "ResComboTB"
        Me.ResComboTB.Size = New System.Drawing.Size(162, 20)
        Me.ResComboTB.TabIndex = 15
        '
        'CMBattCB
        '
        Me.CMBattCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBattCB.FormattingEnabled = True
        Me.CMBattCB.Location = New System.Drawing.Point(9, 39)
        Me.CMBattCB.Name = "CMBattCB"
        Me.CMBattCB.Size = New System.Drawing.Size(441, 21)
        Me.CMBattCB.TabIndex = 14
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(6, 23)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(74, 13)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Combo attuali:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(6, 67)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(172, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Indicare valore resistenza COMBO:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(24, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(51, 13)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "Versione:"
        '
        'VersTBAMM
        '
        Me.VersTBAMM.Location = New System.Drawing.Point(78, 6)
        Me.VersTBAMM.Name = "VersTBAMM"
        Me.VersTBAMM.Size = New System.Drawing.Size(79, 20)
        Me.VersTBAMM.TabIndex = 21
        '
        'Amministr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(503, 414)
        Me.Controls.Add(Me.VersTBAMM)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.SaveBT)
        Me.Controls.Add(Me.MalteGB)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Amministr"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pannello amministratore"
        CType(Me.FileSystemWatcher1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MalteGB.ResumeLayout(False)
        Me.MalteGB.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents MalteAMMCB As ComboBox
    Friend WithEvents RetiAMMCB As ComboBox
    Friend WithEvents AggMaltaBT As Button
    Friend WithEvents AggMaltaTB As TextBox
    Friend WithEvents FileSystemWatcher1 As System.IO.FileSystemWatcher
    Friend WithEvents Button2 As Button
    Friend WithEvents MalteGB As GroupBox
    Friend WithEvents Label3 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents AggRetiBT As Button
    Friend WithEvents AggRetiTB As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents SaveBT As Button
    Friend WithEvents ClrMaltaBT As Button
    Friend WithEvents ClrReteBT As Button
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents CMBclrBT As Button
    Friend WithEvents ResComboTB As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents CMBAddBT As Button
    Friend WithEvents CMBattCB As ComboBox
    Friend WithEvents Label6 As Label
    Friend WithEvents VersTBAMM As TextBox
    Friend WithEvents Label7 As Label
End Class
