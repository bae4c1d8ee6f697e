<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FRM_AntiespulsionTAMP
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
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FRM_AntiespulsionTAMP))
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX25 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX37 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX22 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX36 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX21 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX35 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.TB_Em = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_fd = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_ps = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_z = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_t = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_l = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_hpann = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.CB_AutoT1 = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.CB_TipCostr = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX16 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX15 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX17 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX24 = New DevComponents.DotNetBar.LabelX()
        Me.TB_T1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TB_H = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.GroupPanel3 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX20 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX18 = New DevComponents.DotNetBar.LabelX()
        Me.TB_Ss = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX23 = New DevComponents.DotNetBar.LabelX()
        Me.TB_ag = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX19 = New DevComponents.DotNetBar.LabelX()
        Me.BT_Verifica = New DevComponents.DotNetBar.ButtonX()
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.GroupPanel5 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LBL_InterventoRib = New DevComponents.DotNetBar.LabelX()
        Me.LBL_EsitoRib = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel4 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LBL_InterventoFless = New DevComponents.DotNetBar.LabelX()
        Me.LBL_EsitoFless = New DevComponents.DotNetBar.LabelX()
        Me.BT_Relazione = New DevComponents.DotNetBar.ButtonX()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NuovoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ApriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileDiEsempioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EsempioN1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalvaConNomeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EsciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TerminiDiServizioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoSuOlySFEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupPanel1.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        Me.GroupPanel3.SuspendLayout()
        Me.GroupPanel5.SuspendLayout()
        Me.GroupPanel4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupPanel1
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.LabelX25)
        Me.GroupPanel1.Controls.Add(Me.LabelX37)
        Me.GroupPanel1.Controls.Add(Me.LabelX9)
        Me.GroupPanel1.Controls.Add(Me.LabelX11)
        Me.GroupPanel1.Controls.Add(Me.LabelX6)
        Me.GroupPanel1.Controls.Add(Me.LabelX4)
        Me.GroupPanel1.Controls.Add(Me.LabelX2)
        Me.GroupPanel1.Controls.Add(Me.LabelX22)
        Me.GroupPanel1.Controls.Add(Me.LabelX36)
        Me.GroupPanel1.Controls.Add(Me.LabelX8)
        Me.GroupPanel1.Controls.Add(Me.LabelX21)
        Me.GroupPanel1.Controls.Add(Me.LabelX35)
        Me.GroupPanel1.Controls.Add(Me.LabelX7)
        Me.GroupPanel1.Controls.Add(Me.LabelX12)
        Me.GroupPanel1.Controls.Add(Me.LabelX10)
        Me.GroupPanel1.Controls.Add(Me.LabelX5)
        Me.GroupPanel1.Controls.Add(Me.LabelX3)
        Me.GroupPanel1.Controls.Add(Me.LabelX1)
        Me.GroupPanel1.Controls.Add(Me.TB_Em)
        Me.GroupPanel1.Controls.Add(Me.TB_fd)
        Me.GroupPanel1.Controls.Add(Me.TB_ps)
        Me.GroupPanel1.Controls.Add(Me.TB_z)
        Me.GroupPanel1.Controls.Add(Me.TB_t)
        Me.GroupPanel1.Controls.Add(Me.TB_l)
        Me.GroupPanel1.Controls.Add(Me.TB_hpann)
        Me.GroupPanel1.DrawTitleBox = False
        Me.GroupPanel1.Location = New System.Drawing.Point(379, 27)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(391, 235)
        '
        '
        '
        Me.GroupPanel1.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel1.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderBottomWidth = 1
        Me.GroupPanel1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.GroupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderLeftWidth = 1
        Me.GroupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderRightWidth = 1
        Me.GroupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderTopWidth = 1
        Me.GroupPanel1.Style.Class = ""
        Me.GroupPanel1.Style.CornerDiameter = 4
        Me.GroupPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel1.StyleMouseDown.Class = ""
        Me.GroupPanel1.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel1.StyleMouseOver.Class = ""
        Me.GroupPanel1.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel1.TabIndex = 3
        Me.GroupPanel1.Text = "Caratteristiche tamponatura"
        '
        'LabelX25
        '
        Me.LabelX25.AutoSize = True
        '
        '
        '
        Me.LabelX25.BackgroundStyle.Class = ""
        Me.LabelX25.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX25.Location = New System.Drawing.Point(341, 178)
        Me.LabelX25.Name = "LabelX25"
        Me.LabelX25.Size = New System.Drawing.Size(25, 15)
        Me.LabelX25.TabIndex = 2
        Me.LabelX25.Text = "MPa"
        '
        'LabelX37
        '
        Me.LabelX37.AutoSize = True
        '
        '
        '
        Me.LabelX37.BackgroundStyle.Class = ""
        Me.LabelX37.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX37.Location = New System.Drawing.Point(341, 152)
        Me.LabelX37.Name = "LabelX37"
        Me.LabelX37.Size = New System.Drawing.Size(25, 15)
        Me.LabelX37.TabIndex = 2
        Me.LabelX37.Text = "MPa"
        '
        'LabelX9
        '
        Me.LabelX9.AutoSize = True
        '
        '
        '
        Me.LabelX9.BackgroundStyle.Class = ""
        Me.LabelX9.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX9.Location = New System.Drawing.Point(341, 124)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(32, 15)
        Me.LabelX9.TabIndex = 2
        Me.LabelX9.Text = "kN/m³"
        '
        'LabelX11
        '
        Me.LabelX11.AutoSize = True
        '
        '
        '
        Me.LabelX11.BackgroundStyle.Class = ""
        Me.LabelX11.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX11.Location = New System.Drawing.Point(341, 98)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(12, 15)
        Me.LabelX11.TabIndex = 2
        Me.LabelX11.Text = "m"
        '
        'LabelX6
        '
        Me.LabelX6.AutoSize = True
        '
        '
        '
        Me.LabelX6.BackgroundStyle.Class = ""
        Me.LabelX6.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX6.Location = New System.Drawing.Point(341, 72)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(12, 15)
        Me.LabelX6.TabIndex = 2
        Me.LabelX6.Text = "m"
        '
        'LabelX4
        '
        Me.LabelX4.AutoSize = True
        '
        '
        '
        Me.LabelX4.BackgroundStyle.Class = ""
        Me.LabelX4.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX4.Location = New System.Drawing.Point(341, 46)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(12, 15)
        Me.LabelX4.TabIndex = 2
        Me.LabelX4.Text = "m"
        '
        'LabelX2
        '
        Me.LabelX2.AutoSize = True
        '
        '
        '
        Me.LabelX2.BackgroundStyle.Class = ""
        Me.LabelX2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX2.Location = New System.Drawing.Point(341, 20)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(12, 15)
        Me.LabelX2.TabIndex = 2
        Me.LabelX2.Text = "m"
        '
        'LabelX22
        '
        Me.LabelX22.AutoSize = True
        '
        '
        '
        Me.LabelX22.BackgroundStyle.Class = ""
        Me.LabelX22.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX22.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX22.Location = New System.Drawing.Point(190, 181)
        Me.LabelX22.Name = "LabelX22"
        Me.LabelX22.Size = New System.Drawing.Size(10, 13)
        Me.LabelX22.TabIndex = 2
        Me.LabelX22.Text = "m"
        '
        'LabelX36
        '
        Me.LabelX36.AutoSize = True
        '
        '
        '
        Me.LabelX36.BackgroundStyle.Class = ""
        Me.LabelX36.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX36.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX36.Location = New System.Drawing.Point(172, 154)
        Me.LabelX36.Name = "LabelX36"
        Me.LabelX36.Size = New System.Drawing.Size(8, 13)
        Me.LabelX36.TabIndex = 2
        Me.LabelX36.Text = "d"
        '
        'LabelX8
        '
        Me.LabelX8.AutoSize = True
        '
        '
        '
        Me.LabelX8.BackgroundStyle.Class = ""
        Me.LabelX8.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX8.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX8.Location = New System.Drawing.Point(104, 123)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(7, 16)
        Me.LabelX8.TabIndex = 2
        Me.LabelX8.Text = "g"
        '
        'LabelX21
        '
        Me.LabelX21.AutoSize = True
        '
        '
        '
        Me.LabelX21.BackgroundStyle.Class = ""
        Me.LabelX21.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX21.Location = New System.Drawing.Point(23, 177)
        Me.LabelX21.Name = "LabelX21"
        Me.LabelX21.Size = New System.Drawing.Size(185, 15)
        Me.LabelX21.TabIndex = 2
        Me.LabelX21.Text = "Modulo elastico della muratura (E    ):"
        '
        'LabelX35
        '
        Me.LabelX35.AutoSize = True
        '
        '
        '
        Me.LabelX35.BackgroundStyle.Class = ""
        Me.LabelX35.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX35.Location = New System.Drawing.Point(23, 151)
        Me.LabelX35.Name = "LabelX35"
        Me.LabelX35.Size = New System.Drawing.Size(166, 15)
        Me.LabelX35.TabIndex = 2
        Me.LabelX35.Text = "Resistenza a compressione (f    ):"
        '
        'LabelX7
        '
        Me.LabelX7.AutoSize = True
        '
        '
        '
        Me.LabelX7.BackgroundStyle.Class = ""
        Me.LabelX7.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX7.Location = New System.Drawing.Point(23, 124)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(95, 15)
        Me.LabelX7.TabIndex = 2
        Me.LabelX7.Text = "Peso specifico (   ):"
        '
        'LabelX12
        '
        Me.LabelX12.AutoSize = True
        '
        '
        '
        Me.LabelX12.BackgroundStyle.Class = ""
        Me.LabelX12.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX12.Location = New System.Drawing.Point(209, 98)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(9, 15)
        Me.LabelX12.TabIndex = 2
        Me.LabelX12.Text = "?"
        '
        'LabelX10
        '
        Me.LabelX10.AutoSize = True
        '
        '
        '
        Me.LabelX10.BackgroundStyle.Class = ""
        Me.LabelX10.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX10.Location = New System.Drawing.Point(23, 98)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(180, 15)
        Me.LabelX10.TabIndex = 2
        Me.LabelX10.Text = "Distanza dal piano di fondazione (z):"
        '
        'LabelX5
        '
        Me.LabelX5.AutoSize = True
        '
        '
        '
        Me.LabelX5.BackgroundStyle.Class = ""
        Me.LabelX5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX5.Location = New System.Drawing.Point(23, 72)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(110, 15)
        Me.LabelX5.TabIndex = 2
        Me.LabelX5.Text = "Spessore pannello (t):"
        '
        'LabelX3
        '
        Me.LabelX3.AutoSize = True
        '
        '
        '
        Me.LabelX3.BackgroundStyle.Class = ""
        Me.LabelX3.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX3.Location = New System.Drawing.Point(23, 46)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(114, 15)
        Me.LabelX3.TabIndex = 2
        Me.LabelX3.Text = "Larghezza pannello (l):"
        '
        'LabelX1
        '
        Me.LabelX1.AutoSize = True
        '
        '
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX1.Location = New System.Drawing.Point(23, 20)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(103, 15)
        Me.LabelX1.TabIndex = 2
        Me.LabelX1.Text = "Altezza pannello (h):"
        '
        'TB_Em
        '
        '
        '
        '
        Me.TB_Em.Border.Class = "TextBoxBorder"
        Me.TB_Em.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_Em.Location = New System.Drawing.Point(269, 176)
        Me.TB_Em.Name = "TB_Em"
        Me.TB_Em.Size = New System.Drawing.Size(66, 20)
        Me.TB_Em.TabIndex = 7
        '
        'TB_fd
        '
        '
        '
        '
        Me.TB_fd.Border.Class = "TextBoxBorder"
        Me.TB_fd.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_fd.Location = New System.Drawing.Point(269, 150)
        Me.TB_fd.Name = "TB_fd"
        Me.TB_fd.Size = New System.Drawing.Size(66, 20)
        Me.TB_fd.TabIndex = 6
        '
        'TB_ps
        '
        '
        '
        '
        Me.TB_ps.Border.Class = "TextBoxBorder"
        Me.TB_ps.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_ps.Location = New System.Drawing.Point(269, 123)
        Me.TB_ps.Name = "TB_ps"
        Me.TB_ps.Size = New System.Drawing.Size(66, 20)
        Me.TB_ps.TabIndex = 5
        '
        'TB_z
        '
        '
        '
        '
        Me.TB_z.Border.Class = "TextBoxBorder"
        Me.TB_z.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_z.Location = New System.Drawing.Point(269, 97)
        Me.TB_z.Name = "TB_z"
        Me.TB_z.Size = New System.Drawing.Size(66, 20)
        Me.TB_z.TabIndex = 4
        '
        'TB_t
        '
        '
        '
        '
        Me.TB_t.Border.Class = "TextBoxBorder"
        Me.TB_t.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_t.Location = New System.Drawing.Point(269, 71)
        Me.TB_t.Name = "TB_t"
        Me.TB_t.Size = New System.Drawing.Size(66, 20)
        Me.TB_t.TabIndex = 3
        '
        'TB_l
        '
        '
        '
        '
        Me.TB_l.Border.Class = "TextBoxBorder"
        Me.TB_l.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_l.Location = New System.Drawing.Point(269, 45)
        Me.TB_l.Name = "TB_l"
        Me.TB_l.Size = New System.Drawing.Size(66, 20)
        Me.TB_l.TabIndex = 2
        '
        'TB_hpann
        '
        '
        '
        '
        Me.TB_hpann.Border.Class = "TextBoxBorder"
        Me.TB_hpann.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_hpann.Location = New System.Drawing.Point(269, 19)
        Me.TB_hpann.Name = "TB_hpann"
        Me.TB_hpann.Size = New System.Drawing.Size(66, 20)
        Me.TB_hpann.TabIndex = 1
        '
        'GroupPanel2
        '
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.CB_AutoT1)
        Me.GroupPanel2.Controls.Add(Me.CB_TipCostr)
        Me.GroupPanel2.Controls.Add(Me.LabelX16)
        Me.GroupPanel2.Controls.Add(Me.LabelX15)
        Me.GroupPanel2.Controls.Add(Me.LabelX17)
        Me.GroupPanel2.Controls.Add(Me.LabelX13)
        Me.GroupPanel2.Controls.Add(Me.LabelX14)
        Me.GroupPanel2.Controls.Add(Me.LabelX24)
        Me.GroupPanel2.Controls.Add(Me.TB_T1)
        Me.GroupPanel2.Controls.Add(Me.TB_H)
        Me.GroupPanel2.DrawTitleBox = False
        Me.GroupPanel2.Location = New System.Drawing.Point(12, 133)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(361, 129)
        '
        '
        '
        Me.GroupPanel2.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel2.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel2.Style.BackColorGradientAngle = 90
        Me.GroupPanel2.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderBottomWidth = 1
        Me.GroupPanel2.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.GroupPanel2.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderLeftWidth = 1
        Me.GroupPanel2.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderRightWidth = 1
        Me.GroupPanel2.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderTopWidth = 1
        Me.GroupPanel2.Style.Class = ""
        Me.GroupPanel2.Style.CornerDiameter = 4
        Me.GroupPanel2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel2.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel2.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel2.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel2.StyleMouseDown.Class = ""
        Me.GroupPanel2.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel2.StyleMouseOver.Class = ""
        Me.GroupPanel2.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel2.TabIndex = 2
        Me.GroupPanel2.Text = "Caratteristiche della struttura"
        '
        'CB_AutoT1
        '
        Me.CB_AutoT1.AutoSize = True
        '
        '
        '
        Me.CB_AutoT1.BackgroundStyle.Class = ""
        Me.CB_AutoT1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.CB_AutoT1.Checked = True
        Me.CB_AutoT1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CB_AutoT1.CheckValue = "Y"
        Me.CB_AutoT1.Location = New System.Drawing.Point(298, 78)
        Me.CB_AutoT1.Name = "CB_AutoT1"
        Me.CB_AutoT1.Size = New System.Drawing.Size(45, 15)
        Me.CB_AutoT1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CB_AutoT1.TabIndex = 3
        Me.CB_AutoT1.Text = "Auto"
        '
        'CB_TipCostr
        '
        Me.CB_TipCostr.DisplayMember = "Text"
        Me.CB_TipCostr.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.CB_TipCostr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CB_TipCostr.FormattingEnabled = True
        Me.CB_TipCostr.ItemHeight = 14
        Me.CB_TipCostr.Location = New System.Drawing.Point(185, 25)
        Me.CB_TipCostr.Name = "CB_TipCostr"
        Me.CB_TipCostr.Size = New System.Drawing.Size(121, 20)
        Me.CB_TipCostr.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CB_TipCostr.TabIndex = 1
        '
        'LabelX16
        '
        Me.LabelX16.AutoSize = True
        '
        '
        '
        Me.LabelX16.BackgroundStyle.Class = ""
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX16.Location = New System.Drawing.Point(161, 81)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(8, 13)
        Me.LabelX16.TabIndex = 2
        Me.LabelX16.Text = "1"
        '
        'LabelX15
        '
        Me.LabelX15.AutoSize = True
        '
        '
        '
        Me.LabelX15.BackgroundStyle.Class = ""
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Location = New System.Drawing.Point(257, 78)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(20, 15)
        Me.LabelX15.TabIndex = 2
        Me.LabelX15.Text = "sec"
        '
        'LabelX17
        '
        Me.LabelX17.AutoSize = True
        '
        '
        '
        Me.LabelX17.BackgroundStyle.Class = ""
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Location = New System.Drawing.Point(257, 52)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(12, 15)
        Me.LabelX17.TabIndex = 2
        Me.LabelX17.Text = "m"
        '
        'LabelX13
        '
        Me.LabelX13.AutoSize = True
        '
        '
        '
        Me.LabelX13.BackgroundStyle.Class = ""
        Me.LabelX13.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX13.Location = New System.Drawing.Point(23, 25)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(136, 15)
        Me.LabelX13.TabIndex = 2
        Me.LabelX13.Text = "Tipologia della costruzione:"
        '
        'LabelX14
        '
        Me.LabelX14.AutoSize = True
        '
        '
        '
        Me.LabelX14.BackgroundStyle.Class = ""
        Me.LabelX14.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX14.Location = New System.Drawing.Point(23, 78)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(155, 15)
        Me.LabelX14.TabIndex = 2
        Me.LabelX14.Text = "Periodo della costruzione (T   ):"
        '
        'LabelX24
        '
        Me.LabelX24.AutoSize = True
        '
        '
        '
        Me.LabelX24.BackgroundStyle.Class = ""
        Me.LabelX24.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX24.Location = New System.Drawing.Point(23, 51)
        Me.LabelX24.Name = "LabelX24"
        Me.LabelX24.Size = New System.Drawing.Size(145, 15)
        Me.LabelX24.TabIndex = 2
        Me.LabelX24.Text = "Altezza della costruzione (H):"
        '
        'TB_T1
        '
        '
        '
        '
        Me.TB_T1.Border.Class = "TextBoxBorder"
        Me.TB_T1.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_T1.Location = New System.Drawing.Point(185, 77)
        Me.TB_T1.Name = "TB_T1"
        Me.TB_T1.Size = New System.Drawing.Size(66, 20)
        Me.TB_T1.TabIndex = 4
        '
        'TB_H
        '
        '
        '
        '
        Me.TB_H.Border.Class = "TextBoxBorder"
        Me.TB_H.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_H.Location = New System.Drawing.Point(185, 51)
        Me.TB_H.Name = "TB_H"
        Me.TB_H.Size = New System.Drawing.Size(66, 20)
        Me.TB_H.TabIndex = 2
        '
        'GroupPanel3
        '
        Me.GroupPanel3.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel3.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel3.Controls.Add(Me.LabelX20)
        Me.GroupPanel3.Controls.Add(Me.LabelX18)
        Me.GroupPanel3.Controls.Add(Me.TB_Ss)
        Me.GroupPanel3.Controls.Add(Me.LabelX23)
        Me.GroupPanel3.Controls.Add(Me.TB_ag)
        Me.GroupPanel3.Controls.Add(Me.LabelX19)
        Me.GroupPanel3.DrawTitleBox = False
        Me.GroupPanel3.Location = New System.Drawing.Point(12, 27)
        Me.GroupPanel3.Name = "GroupPanel3"
        Me.GroupPanel3.Size = New System.Drawing.Size(361, 100)
        '
        '
        '
        Me.GroupPanel3.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel3.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel3.Style.BackColorGradientAngle = 90
        Me.GroupPanel3.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderBottomWidth = 1
        Me.GroupPanel3.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.GroupPanel3.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderLeftWidth = 1
        Me.GroupPanel3.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderRightWidth = 1
        Me.GroupPanel3.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel3.Style.BorderTopWidth = 1
        Me.GroupPanel3.Style.Class = ""
        Me.GroupPanel3.Style.CornerDiameter = 4
        Me.GroupPanel3.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel3.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel3.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel3.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel3.StyleMouseDown.Class = ""
        Me.GroupPanel3.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel3.StyleMouseOver.Class = ""
        Me.GroupPanel3.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel3.TabIndex = 1
        Me.GroupPanel3.Text = "Azione sismica"
        '
        'LabelX20
        '
        Me.LabelX20.AutoSize = True
        '
        '
        '
        Me.LabelX20.BackgroundStyle.Class = ""
        Me.LabelX20.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX20.Location = New System.Drawing.Point(319, 16)
        Me.LabelX20.Name = "LabelX20"
        Me.LabelX20.Size = New System.Drawing.Size(9, 15)
        Me.LabelX20.TabIndex = 2
        Me.LabelX20.Text = "g"
        '
        'LabelX18
        '
        Me.LabelX18.AutoSize = True
        '
        '
        '
        Me.LabelX18.BackgroundStyle.Class = ""
        Me.LabelX18.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX18.Location = New System.Drawing.Point(23, 42)
        Me.LabelX18.Name = "LabelX18"
        Me.LabelX18.Size = New System.Drawing.Size(185, 15)
        Me.LabelX18.TabIndex = 2
        Me.LabelX18.Text = "Coeff. amplificazione stratigrafica (S):"
        '
        'TB_Ss
        '
        '
        '
        '
        Me.TB_Ss.Border.Class = "TextBoxBorder"
        Me.TB_Ss.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_Ss.Location = New System.Drawing.Point(247, 41)
        Me.TB_Ss.Name = "TB_Ss"
        Me.TB_Ss.Size = New System.Drawing.Size(66, 20)
        Me.TB_Ss.TabIndex = 2
        '
        'LabelX23
        '
        Me.LabelX23.AutoSize = True
        '
        '
        '
        Me.LabelX23.BackgroundStyle.Class = ""
        Me.LabelX23.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX23.Location = New System.Drawing.Point(23, 16)
        Me.LabelX23.Name = "LabelX23"
        Me.LabelX23.Size = New System.Drawing.Size(218, 15)
        Me.LabelX23.TabIndex = 2
        Me.LabelX23.Text = "Accelerazione massima su suolo rigido (ag):"
        '
        'TB_ag
        '
        '
        '
        '
        Me.TB_ag.Border.Class = "TextBoxBorder"
        Me.TB_ag.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.TB_ag.Location = New System.Drawing.Point(247, 15)
        Me.TB_ag.Name = "TB_ag"
        Me.TB_ag.Size = New System.Drawing.Size(66, 20)
        Me.TB_ag.TabIndex = 1
        '
        'LabelX19
        '
        Me.LabelX19.AutoSize = True
        '
        '
        '
        Me.LabelX19.BackgroundStyle.Class = ""
        Me.LabelX19.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX19.Location = New System.Drawing.Point(214, 42)
        Me.LabelX19.Name = "LabelX19"
        Me.LabelX19.Size = New System.Drawing.Size(9, 15)
        Me.LabelX19.TabIndex = 2
        Me.LabelX19.Text = "?"
        '
        'BT_Verifica
        '
        Me.BT_Verifica.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BT_Verifica.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.BT_Verifica.Location = New System.Drawing.Point(379, 268)
        Me.BT_Verifica.Name = "BT_Verifica"
        Me.BT_Verifica.Size = New System.Drawing.Size(391, 23)
        Me.BT_Verifica.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BT_Verifica.TabIndex = 4
        Me.BT_Verifica.Text = "Effettua verifiche"
        '
        'StyleManager1
        '
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Silver
        '
        'GroupPanel5
        '
        Me.GroupPanel5.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel5.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel5.Controls.Add(Me.LBL_InterventoRib)
        Me.GroupPanel5.Controls.Add(Me.LBL_EsitoRib)
        Me.GroupPanel5.DrawTitleBox = False
        Me.GroupPanel5.Location = New System.Drawing.Point(379, 297)
        Me.GroupPanel5.Name = "GroupPanel5"
        Me.GroupPanel5.Size = New System.Drawing.Size(193, 75)
        '
        '
        '
        Me.GroupPanel5.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel5.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel5.Style.BackColorGradientAngle = 90
        Me.GroupPanel5.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderBottomWidth = 1
        Me.GroupPanel5.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.GroupPanel5.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderLeftWidth = 1
        Me.GroupPanel5.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderRightWidth = 1
        Me.GroupPanel5.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel5.Style.BorderTopWidth = 1
        Me.GroupPanel5.Style.Class = ""
        Me.GroupPanel5.Style.CornerDiameter = 4
        Me.GroupPanel5.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel5.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel5.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel5.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel5.StyleMouseDown.Class = ""
        Me.GroupPanel5.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel5.StyleMouseOver.Class = ""
        Me.GroupPanel5.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel5.TabIndex = 1
        Me.GroupPanel5.Text = "Ribaltamento semplice"
        '
        'LBL_InterventoRib
        '
        Me.LBL_InterventoRib.AutoSize = True
        '
        '
        '
        Me.LBL_InterventoRib.BackgroundStyle.Class = ""
        Me.LBL_InterventoRib.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LBL_InterventoRib.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_InterventoRib.Location = New System.Drawing.Point(26, 30)
        Me.LBL_InterventoRib.Name = "LBL_InterventoRib"
        Me.LBL_InterventoRib.Size = New System.Drawing.Size(145, 15)
        Me.LBL_InterventoRib.TabIndex = 0
        Me.LBL_InterventoRib.Text = "Necessaria solidarizzazione"
        Me.LBL_InterventoRib.Visible = False
        '
        'LBL_EsitoRib
        '
        Me.LBL_EsitoRib.AutoSize = True
        '
        '
        '
        Me.LBL_EsitoRib.BackgroundStyle.Class = ""
        Me.LBL_EsitoRib.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LBL_EsitoRib.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EsitoRib.Location = New System.Drawing.Point(15, 8)
        Me.LBL_EsitoRib.Name = "LBL_EsitoRib"
        Me.LBL_EsitoRib.Size = New System.Drawing.Size(165, 15)
        Me.LBL_EsitoRib.TabIndex = 0
        Me.LBL_EsitoRib.Text = "VERIFICA NON SODDISFATTA"
        Me.LBL_EsitoRib.Visible = False
        '
        'GroupPanel4
        '
        Me.GroupPanel4.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel4.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel4.Controls.Add(Me.LBL_InterventoFless)
        Me.GroupPanel4.Controls.Add(Me.LBL_EsitoFless)
        Me.GroupPanel4.DrawTitleBox = False
        Me.GroupPanel4.Location = New System.Drawing.Point(578, 297)
        Me.GroupPanel4.Name = "GroupPanel4"
        Me.GroupPanel4.Size = New System.Drawing.Size(192, 75)
        '
        '
        '
        Me.GroupPanel4.Style.BackColor = System.Drawing.Color.White
        Me.GroupPanel4.Style.BackColor2 = System.Drawing.Color.White
        Me.GroupPanel4.Style.BackColorGradientAngle = 90
        Me.GroupPanel4.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderBottomWidth = 1
        Me.GroupPanel4.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.GroupPanel4.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderLeftWidth = 1
        Me.GroupPanel4.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderRightWidth = 1
        Me.GroupPanel4.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel4.Style.BorderTopWidth = 1
        Me.GroupPanel4.Style.Class = ""
        Me.GroupPanel4.Style.CornerDiameter = 4
        Me.GroupPanel4.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel4.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel4.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel4.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        '
        '
        '
        Me.GroupPanel4.StyleMouseDown.Class = ""
        Me.GroupPanel4.StyleMouseDown.CornerType = DevComponents.DotNetBar.eCornerType.Square
        '
        '
        '
        Me.GroupPanel4.StyleMouseOver.Class = ""
        Me.GroupPanel4.StyleMouseOver.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.GroupPanel4.TabIndex = 1
        Me.GroupPanel4.Text = "Flessione orizzontale"
        '
        'LBL_InterventoFless
        '
        Me.LBL_InterventoFless.AutoSize = True
        '
        '
        '
        Me.LBL_InterventoFless.BackgroundStyle.Class = ""
        Me.LBL_InterventoFless.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LBL_InterventoFless.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_InterventoFless.Location = New System.Drawing.Point(18, 30)
        Me.LBL_InterventoFless.Name = "LBL_InterventoFless"
        Me.LBL_InterventoFless.Size = New System.Drawing.Size(158, 15)
        Me.LBL_InterventoFless.TabIndex = 0
        Me.LBL_InterventoFless.Text = "Necessario rinforzo fuori piano"
        Me.LBL_InterventoFless.Visible = False
        '
        'LBL_EsitoFless
        '
        Me.LBL_EsitoFless.AutoSize = True
        '
        '
        '
        Me.LBL_EsitoFless.BackgroundStyle.Class = ""
        Me.LBL_EsitoFless.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LBL_EsitoFless.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBL_EsitoFless.Location = New System.Drawing.Point(15, 9)
        Me.LBL_EsitoFless.Name = "LBL_EsitoFless"
        Me.LBL_EsitoFless.Size = New System.Drawing.Size(165, 15)
        Me.LBL_EsitoFless.TabIndex = 0
        Me.LBL_EsitoFless.Text = "VERIFICA NON SODDISFATTA"
        Me.LBL_EsitoFless.Visible = False
        '
        'BT_Relazione
        '
        Me.BT_Relazione.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.BT_Relazione.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.BT_Relazione.Enabled = False
        Me.BT_Relazione.Location = New System.Drawing.Point(379, 379)
        Me.BT_Relazione.Name = "BT_Relazione"
        Me.BT_Relazione.Size = New System.Drawing.Size(391, 23)
        Me.BT_Relazione.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.BT_Relazione.TabIndex = 5
        Me.BT_Relazione.Text = "Genera relazione"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(38, 292)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(300, 90)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.InfoToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(786, 24)
        Me.MenuStrip1.TabIndex = 6
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NuovoToolStripMenuItem, Me.ApriToolStripMenuItem, Me.FileDiEsempioToolStripMenuItem, Me.SalvaConNomeToolStripMenuItem, Me.EsciToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'NuovoToolStripMenuItem
        '
        Me.NuovoToolStripMenuItem.Name = "NuovoToolStripMenuItem"
        Me.NuovoToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.NuovoToolStripMenuItem.Text = "Nuovo"
        '
        'ApriToolStripMenuItem
        '
        Me.ApriToolStripMenuItem.Name = "ApriToolStripMenuItem"
        Me.ApriToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.ApriToolStripMenuItem.Text = "Apri..."
        '
        'FileDiEsempioToolStripMenuItem
        '
        Me.FileDiEsempioToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EsempioN1ToolStripMenuItem})
        Me.FileDiEsempioToolStripMenuItem.Name = "FileDiEsempioToolStripMenuItem"
        Me.FileDiEsempioToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.FileDiEsempioToolStripMenuItem.Text = "File di esempio"
        '
        'EsempioN1ToolStripMenuItem
        '
        Me.EsempioN1ToolStripMenuItem.Name = "EsempioN1ToolStripMenuItem"
        Me.EsempioN1ToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.EsempioN1ToolStripMenuItem.Text = "Esempio n.1"
        '
        'SalvaConNomeToolStripMenuItem
        '
        Me.SalvaConNomeToolStripMenuItem.Name = "SalvaConNomeToolStripMenuItem"
        Me.SalvaConNomeToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.SalvaConNomeToolStripMenuItem.Text = "Salva con nome..."
        '
        'EsciToolStripMenuItem
        '
        Me.EsciToolStripMenuItem.Name = "EsciToolStripMenuItem"
        Me.EsciToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.EsciToolStripMenuItem.Text = "Esci"
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TerminiDiServizioToolStripMenuItem, Me.InfoSuOlySFEToolStripMenuItem})
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.InfoToolStripMenuItem.Text = "Info"
        '
        'TerminiDiServizioToolStripMenuItem
        '
        Me.TerminiDiServizioToolStripMenuItem.Name = "TerminiDiServizioToolStripMenuItem"
        Me.TerminiDiServizioToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.TerminiDiServizioToolStripMenuItem.Text = "Termini di servizio"
        '
        'InfoSuOlySFEToolStripMenuItem
        '
        Me.InfoSuOlySFEToolStripMenuItem.Name = "InfoSuOlySFEToolStripMenuItem"
        Me.InfoSuOlySFEToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.InfoSuOlySFEToolStripMenuItem.Text = "Informazioni su OLY SAFE APP"
        '
        'FRM_AntiespulsionTAMP
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(786, 411)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.BT_Relazione)
        Me.Controls.Add(Me.BT_Verifica)
        Me.Controls.Add(Me.GroupPanel4)
        Me.Controls.Add(Me.GroupPanel5)
        Me.Controls.Add(Me.GroupPanel3)
        Me.Controls.Add(Me.GroupPanel2)
        Me.Controls.Add(Me.GroupPanel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FRM_AntiespulsionTAMP"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sistema antiespulsione tamponatura"
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel1.PerformLayout()
        Me.GroupPanel2.ResumeLayout(False)
        Me.GroupPanel2.PerformLayout()
        Me.GroupPanel3.ResumeLayout(False)
        Me.GroupPanel3.PerformLayout()
        Me.GroupPanel5.ResumeLayout(False)
        Me.GroupPanel5.PerformLayout()
        Me.GroupPanel4.ResumeLayout(False)
        Me.GroupPanel4.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TB_ps As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TB_z As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TB_t As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TB_l As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TB_hpann As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents CB_TipCostr As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX24 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TB_H As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents CB_AutoT1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX15 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TB_T1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupPanel3 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LabelX20 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TB_Ss As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX23 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TB_ag As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX19 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX37 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX36 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX35 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TB_fd As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents BT_Verifica As DevComponents.DotNetBar.ButtonX
    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager
    Friend WithEvents LabelX25 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX22 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX21 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TB_Em As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents GroupPanel5 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LBL_EsitoRib As DevComponents.DotNetBar.LabelX
    Friend WithEvents GroupPanel4 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LBL_EsitoFless As DevComponents.DotNetBar.LabelX
    Friend WithEvents BT_Relazione As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NuovoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ApriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileDiEsempioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalvaConNomeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EsciToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TerminiDiServizioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoSuOlySFEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LBL_InterventoRib As DevComponents.DotNetBar.LabelX
    Friend WithEvents LBL_InterventoFless As DevComponents.DotNetBar.LabelX
    Friend WithEvents EsempioN1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
