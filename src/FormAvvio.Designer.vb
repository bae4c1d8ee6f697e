<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormAvvio
    Inherits DevComponents.DotNetBar.Office2007Form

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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormAvvio))
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.BT_AntiSfond = New DevComponents.DotNetBar.ButtonX()
        Me.BT_AntiRib = New DevComponents.DotNetBar.ButtonX()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'StyleManager1
        '
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Silver
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, -1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(575, 307)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 13
        Me.PictureBox1.TabStop = False
        '
        'BT_AntiSfond
        '
        Me.BT_AntiSfond.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BT_AntiSfond.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BT_AntiSfond.Location = New System.Drawing.Point(339, 217)
        Me.BT_AntiSfond.Name = "BT_AntiSfond"
        Me.BT_AntiSfond.Size = New System.Drawing.Size(206, 31)
        Me.BT_AntiSfond.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BT_AntiSfond.TabIndex = 12
        Me.BT_AntiSfond.Text = "Antisfondellamento solaio"
        '
        'BT_AntiRib
        '
        Me.BT_AntiRib.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BT_AntiRib.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.BT_AntiRib.Location = New System.Drawing.Point(339, 254)
        Me.BT_AntiRib.Name = "BT_AntiRib"
        Me.BT_AntiRib.Size = New System.Drawing.Size(206, 31)
        Me.BT_AntiRib.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BT_AntiRib.TabIndex = 12
        Me.BT_AntiRib.Text = "Antiespulsione tamponatura"
        '
        'FormAvvio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(566, 305)
        Me.Controls.Add(Me.BT_AntiRib)
        Me.Controls.Add(Me.BT_AntiSfond)
        Me.Controls.Add(Me.PictureBox1)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormAvvio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Oly Safe App"
        Me.TopMost = True
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents BT_AntiSfond As DevComponents.DotNetBar.ButtonX
    Friend WithEvents BT_AntiRib As DevComponents.DotNetBar.ButtonX
End Class
