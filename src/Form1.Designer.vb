<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TxB_IntTrave = New System.Windows.Forms.Label()
        Me.TxB_NTrave = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CB_TipoSolaio = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.nTravTB = New System.Windows.Forms.TextBox()
        Me.iTravTB = New System.Windows.Forms.TextBox()
        Me.htravTB = New System.Windows.Forms.TextBox()
        Me.btravTB = New System.Windows.Forms.TextBox()
        Me.HsoleTB = New System.Windows.Forms.TextBox()
        Me.HsolTB = New System.Windows.Forms.TextBox()
        Me.LsolTB = New System.Windows.Forms.TextBox()
        Me.LSol = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TxB_BaseTrave = New System.Windows.Forms.Label()
        Me.TxB_AltTrave = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.sIntTB = New System.Windows.Forms.TextBox()
        Me.sLatTB = New System.Windows.Forms.TextBox()
        Me.psIntTB = New System.Windows.Forms.TextBox()
        Me.psLatTB = New System.Windows.Forms.TextBox()
        Me.cIntTB = New System.Windows.Forms.TextBox()
        Me.bLatTB = New System.Windows.Forms.TextBox()
        Me.bIntTB = New System.Windows.Forms.TextBox()
        Me.aLatTB = New System.Windows.Forms.TextBox()
        Me.aIntTB = New System.Windows.Forms.TextBox()
        Me.cLatTB = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.FsdTB = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.MaltaCB = New System.Windows.Forms.ComboBox()
        Me.ConnCB = New System.Windows.Forms.ComboBox()
        Me.ReteCB = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.FrdTB = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.VerLabel = New System.Windows.Forms.Label()
        Me.CalcolaBT = New DevComponents.DotNetBar.ButtonX()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NuovoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ApriToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalvaConNomeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileDiEsempioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SolaioN1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SolaioN2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EsciToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RelazioneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TerminiDiUtilizzoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InformazioniSuOLYSAFEAPPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AmministrazioneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.MinozaPB = New System.Windows.Forms.PictureBox()
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.StampaRelBT = New DevComponents.DotNetBar.ButtonX()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MinozaPB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(62, 127)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(9, 9)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "3"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(200, 26)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(49, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Intonaco"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(24, 156)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(38, 13)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "s [cm]:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(116, 26)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(46, 13)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "Laterizio"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(24, 52)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(39, 13)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "c [cm]:"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(24, 78)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(39, 13)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "a [cm]:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(32, 131)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(49, 13)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "[kN/m  ]:"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Symbol", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(24, 130)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(12, 13)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "g"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(24, 104)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(39, 13)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "b [cm]:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(100, 124)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(15, 9)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "sol"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(236, 193)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(21, 13)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "cm"
        '
        'TxB_IntTrave
        '
        Me.TxB_IntTrave.AutoSize = True
        Me.TxB_IntTrave.Location = New System.Drawing.Point(19, 193)
        Me.TxB_IntTrave.Name = "TxB_IntTrave"
        Me.TxB_IntTrave.Size = New System.Drawing.Size(99, 13)
        Me.TxB_IntTrave.TabIndex = 0
        Me.TxB_IntTrave.Text = "Interasse travetti (i):"
        '
        'TxB_NTrave
        '
        Me.TxB_NTrave.AutoSize = True
        Me.TxB_NTrave.Location = New System.Drawing.Point(19, 219)
        Me.TxB_NTrave.Name = "TxB_NTrave"
        Me.TxB_NTrave.Size = New System.Drawing.Size(112, 13)
        Me.TxB_NTrave.TabIndex = 0
        Me.TxB_NTrave.Text = "Numero travetti/m (N):"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.CB_TipoSolaio)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.nTravTB)
        Me.GroupBox1.Controls.Add(Me.iTravTB)
        Me.GroupBox1.Controls.Add(Me.htravTB)
        Me.GroupBox1.Controls.Add(Me.btravTB)
        Me.GroupBox1.Controls.Add(Me.HsoleTB)
        Me.GroupBox1.Controls.Add(Me.HsolTB)
        Me.GroupBox1.Controls.Add(Me.TxB_NTrave)
        Me.GroupBox1.Controls.Add(Me.TxB_IntTrave)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.LsolTB)
        Me.GroupBox1.Controls.Add(Me.LSol)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.TxB_BaseTrave)
        Me.GroupBox1.Controls.Add(Me.TxB_AltTrave)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 239)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(278, 248)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Geometria solaio"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(19, 115)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Altezza soletta (H   ):"
        '
        'CB_TipoSolaio
        '
        Me.CB_TipoSolaio.DisplayMember = "Text"
        Me.CB_TipoSolaio.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.CB_TipoSolaio.FormattingEnabled = True
        Me.CB_TipoSolaio.ItemHeight = 16
        Me.CB_TipoSolaio.Location = New System.Drawing.Point(136, 30)
        Me.CB_TipoSolaio.Margin = New System.Windows.Forms.Padding(2)
        Me.CB_TipoSolaio.Name = "CB_TipoSolaio"
        Me.CB_TipoSolaio.Size = New System.Drawing.Size(121, 22)
        Me.CB_TipoSolaio.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CB_TipoSolaio.TabIndex = 10
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(20, 33)
        Me.Label2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Tipologia solaio:"
        '
        'nTravTB
        '
        Me.nTravTB.Enabled = False
        Me.nTravTB.Location = New System.Drawing.Point(136, 216)
        Me.nTravTB.Name = "nTravTB"
        Me.nTravTB.Size = New System.Drawing.Size(95, 20)
        Me.nTravTB.TabIndex = 8
        '
        'iTravTB
        '
        Me.iTravTB.Location = New System.Drawing.Point(136, 190)
        Me.iTravTB.Name = "iTravTB"
        Me.iTravTB.Size = New System.Drawing.Size(95, 20)
        Me.iTravTB.TabIndex = 7
        '
        'htravTB
        '
        Me.htravTB.Location = New System.Drawing.Point(136, 164)
        Me.htravTB.Name = "htravTB"
        Me.htravTB.Size = New System.Drawing.Size(95, 20)
        Me.htravTB.TabIndex = 6
        '
        'btravTB
        '
        Me.btravTB.Location = New System.Drawing.Point(136, 138)
        Me.btravTB.Name = "btravTB"
        Me.btravTB.Size = New System.Drawing.Size(95, 20)
        Me.btravTB.TabIndex = 5
        '
        'HsoleTB
        '
        Me.HsoleTB.Location = New System.Drawing.Point(136, 112)
        Me.HsoleTB.Name = "HsoleTB"
        Me.HsoleTB.Size = New System.Drawing.Size(95, 20)
        Me.HsoleTB.TabIndex = 4
        '
        'HsolTB
        '
        Me.HsolTB.Location = New System.Drawing.Point(136, 86)
        Me.HsolTB.Name = "HsolTB"
        Me.HsolTB.Size = New System.Drawing.Size(95, 20)
        Me.HsolTB.TabIndex = 3
        '
        'LsolTB
        '
        Me.LsolTB.Location = New System.Drawing.Point(136, 60)
        Me.LsolTB.Name = "LsolTB"
        Me.LsolTB.Size = New System.Drawing.Size(95, 20)
        Me.LsolTB.TabIndex = 1
        '
        'LSol
        '
        Me.LSol.AutoSize = True
        Me.LSol.Location = New System.Drawing.Point(20, 63)
        Me.LSol.Name = "LSol"
        Me.LSol.Size = New System.Drawing.Size(79, 13)
        Me.LSol.TabIndex = 0
        Me.LSol.Text = "Luce solaio (L):"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(236, 167)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(21, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "cm"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(20, 89)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(91, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Altezza solaio (H):"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(236, 141)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(21, 13)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "cm"
        '
        'TxB_BaseTrave
        '
        Me.TxB_BaseTrave.AutoSize = True
        Me.TxB_BaseTrave.Location = New System.Drawing.Point(19, 141)
        Me.TxB_BaseTrave.Name = "TxB_BaseTrave"
        Me.TxB_BaseTrave.Size = New System.Drawing.Size(84, 13)
        Me.TxB_BaseTrave.TabIndex = 0
        Me.TxB_BaseTrave.Text = "Base travetti (b):"
        '
        'TxB_AltTrave
        '
        Me.TxB_AltTrave.AutoSize = True
        Me.TxB_AltTrave.Location = New System.Drawing.Point(19, 167)
        Me.TxB_AltTrave.Name = "TxB_AltTrave"
        Me.TxB_AltTrave.Size = New System.Drawing.Size(94, 13)
        Me.TxB_AltTrave.TabIndex = 0
        Me.TxB_AltTrave.Text = "Altezza travetti (h):"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(236, 115)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(21, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "cm"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(236, 63)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(21, 13)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "cm"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(236, 89)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(21, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "cm"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.sIntTB)
        Me.GroupBox2.Controls.Add(Me.sLatTB)
        Me.GroupBox2.Controls.Add(Me.psIntTB)
        Me.GroupBox2.Controls.Add(Me.psLatTB)
        Me.GroupBox2.Controls.Add(Me.cIntTB)
        Me.GroupBox2.Controls.Add(Me.bLatTB)
        Me.GroupBox2.Controls.Add(Me.bIntTB)
        Me.GroupBox2.Controls.Add(Me.aLatTB)
        Me.GroupBox2.Controls.Add(Me.aIntTB)
        Me.GroupBox2.Controls.Add(Me.cLatTB)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label14)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Location = New System.Drawing.Point(290, 239)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(293, 191)
        Me.GroupBox2.TabIndex = 4
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Analisi dei carichi non strutturali"
        '
        'sIntTB
        '
        Me.sIntTB.Location = New System.Drawing.Point(190, 153)
        Me.sIntTB.Name = "sIntTB"
        Me.sIntTB.Size = New System.Drawing.Size(72, 20)
        Me.sIntTB.TabIndex = 14
        '
        'sLatTB
        '
        Me.sLatTB.Location = New System.Drawing.Point(102, 153)
        Me.sLatTB.Name = "sLatTB"
        Me.sLatTB.ReadOnly = True
        Me.sLatTB.Size = New System.Drawing.Size(72, 20)
        Me.sLatTB.TabIndex = 25
        Me.sLatTB.TabStop = False
        '
        'psIntTB
        '
        Me.psIntTB.Location = New System.Drawing.Point(190, 128)
        Me.psIntTB.Name = "psIntTB"
        Me.psIntTB.Size = New System.Drawing.Size(72, 20)
        Me.psIntTB.TabIndex = 13
        '
        'psLatTB
        '
        Me.psLatTB.Location = New System.Drawing.Point(102, 128)
        Me.psLatTB.Name = "psLatTB"
        Me.psLatTB.Size = New System.Drawing.Size(72, 20)
        Me.psLatTB.TabIndex = 12
        '
        'cIntTB
        '
        Me.cIntTB.Location = New System.Drawing.Point(190, 101)
        Me.cIntTB.Name = "cIntTB"
        Me.cIntTB.ReadOnly = True
        Me.cIntTB.Size = New System.Drawing.Size(72, 20)
        Me.cIntTB.TabIndex = 25
        Me.cIntTB.TabStop = False
        '
        'bLatTB
        '
        Me.bLatTB.Location = New System.Drawing.Point(102, 101)
        Me.bLatTB.Name = "bLatTB"
        Me.bLatTB.Size = New System.Drawing.Size(72, 20)
        Me.bLatTB.TabIndex = 11
        '
        'bIntTB
        '
        Me.bIntTB.Location = New System.Drawing.Point(190, 75)
        Me.bIntTB.Name = "bIntTB"
        Me.bIntTB.ReadOnly = True
        Me.bIntTB.Size = New System.Drawing.Size(72, 20)
        Me.bIntTB.TabIndex = 25
        Me.bIntTB.TabStop = False
        '
        'aLatTB
        '
        Me.aLatTB.Location = New System.Drawing.Point(102, 75)
        Me.aLatTB.Name = "aLatTB"
        Me.aLatTB.Size = New System.Drawing.Size(72, 20)
        Me.aLatTB.TabIndex = 10
        '
        'aIntTB
        '
        Me.aIntTB.Location = New System.Drawing.Point(190, 49)
        Me.aIntTB.Name = "aIntTB"
        Me.aIntTB.ReadOnly = True
        Me.aIntTB.Size = New System.Drawing.Size(72, 20)
        Me.aIntTB.TabIndex = 25
        Me.aIntTB.TabStop = False
        '
        'cLatTB
        '
        Me.cLatTB.Location = New System.Drawing.Point(102, 49)
        Me.cLatTB.Name = "cLatTB"
        Me.cLatTB.Size = New System.Drawing.Size(72, 20)
        Me.cLatTB.TabIndex = 9
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.FsdTB)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label23)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Location = New System.Drawing.Point(290, 436)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(293, 68)
        Me.GroupBox3.TabIndex = 5
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Massa Sollecitante"
        '
        'FsdTB
        '
        Me.FsdTB.Enabled = False
        Me.FsdTB.Location = New System.Drawing.Point(60, 29)
        Me.FsdTB.Name = "FsdTB"
        Me.FsdTB.Size = New System.Drawing.Size(173, 20)
        Me.FsdTB.TabIndex = 1
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(32, 40)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(13, 9)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "sd"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(239, 33)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(19, 13)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "kg"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(26, 33)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(28, 13)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "F   ="
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.MaltaCB)
        Me.GroupBox4.Controls.Add(Me.ConnCB)
        Me.GroupBox4.Controls.Add(Me.ReteCB)
        Me.GroupBox4.Controls.Add(Me.Label30)
        Me.GroupBox4.Controls.Add(Me.Label29)
        Me.GroupBox4.Controls.Add(Me.Label27)
        Me.GroupBox4.Location = New System.Drawing.Point(589, 239)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(222, 191)
        Me.GroupBox4.TabIndex = 6
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Tipologia di rinforzo"
        '
        'MaltaCB
        '
        Me.MaltaCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.MaltaCB.FormattingEnabled = True
        Me.MaltaCB.Location = New System.Drawing.Point(18, 145)
        Me.MaltaCB.Name = "MaltaCB"
        Me.MaltaCB.Size = New System.Drawing.Size(189, 21)
        Me.MaltaCB.TabIndex = 3
        '
        'ConnCB
        '
        Me.ConnCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ConnCB.FormattingEnabled = True
        Me.ConnCB.Items.AddRange(New Object() {"OLY CONNECT NYLON n.3/mq"})
        Me.ConnCB.Location = New System.Drawing.Point(18, 98)
        Me.ConnCB.Name = "ConnCB"
        Me.ConnCB.Size = New System.Drawing.Size(189, 21)
        Me.ConnCB.TabIndex = 2
        '
        'ReteCB
        '
        Me.ReteCB.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.ReteCB.BackColor = System.Drawing.Color.White
        Me.ReteCB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ReteCB.FormattingEnabled = True
        Me.ReteCB.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ReteCB.Location = New System.Drawing.Point(18, 50)
        Me.ReteCB.Name = "ReteCB"
        Me.ReteCB.Size = New System.Drawing.Size(189, 21)
        Me.ReteCB.TabIndex = 2
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(96, 129)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(36, 13)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "Malta:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(66, 82)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(104, 13)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "Tipologia Connettori:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(75, 34)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(75, 13)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "Rete Rinforzo:"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label32)
        Me.GroupBox5.Controls.Add(Me.FrdTB)
        Me.GroupBox5.Controls.Add(Me.Label31)
        Me.GroupBox5.Controls.Add(Me.Label33)
        Me.GroupBox5.Location = New System.Drawing.Point(589, 436)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(222, 68)
        Me.GroupBox5.TabIndex = 7
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Forza Resistente"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(40, 40)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(15, 9)
        Me.Label32.TabIndex = 0
        Me.Label32.Text = "Rd"
        '
        'FrdTB
        '
        Me.FrdTB.Enabled = False
        Me.FrdTB.Location = New System.Drawing.Point(69, 29)
        Me.FrdTB.Name = "FrdTB"
        Me.FrdTB.Size = New System.Drawing.Size(89, 20)
        Me.FrdTB.TabIndex = 1
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(35, 32)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(28, 13)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "F   ="
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(162, 32)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(19, 13)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "kg" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.VerLabel)
        Me.GroupBox6.Location = New System.Drawing.Point(289, 510)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(294, 74)
        Me.GroupBox6.TabIndex = 7
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Esito Verifica"
        '
        'VerLabel
        '
        Me.VerLabel.AutoSize = True
        Me.VerLabel.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VerLabel.Location = New System.Drawing.Point(81, 37)
        Me.VerLabel.Name = "VerLabel"
        Me.VerLabel.Size = New System.Drawing.Size(153, 13)
        Me.VerLabel.TabIndex = 0
        Me.VerLabel.Text = "VERIFICA SODDISFATTA"
        '
        'CalcolaBT
        '
        Me.CalcolaBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.CalcolaBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.CalcolaBT.Location = New System.Drawing.Point(624, 523)
        Me.CalcolaBT.Name = "CalcolaBT"
        Me.CalcolaBT.Size = New System.Drawing.Size(154, 23)
        Me.CalcolaBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.CalcolaBT.TabIndex = 12
        Me.CalcolaBT.Text = "Effettua verifica"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.ImageScalingSize = New System.Drawing.Size(20, 20)
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.RelazioneToolStripMenuItem, Me.InfoToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(818, 24)
        Me.MenuStrip1.TabIndex = 8
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NuovoToolStripMenuItem, Me.ApriToolStripMenuItem, Me.SalvaConNomeToolStripMenuItem, Me.FileDiEsempioToolStripMenuItem, Me.EsciToolStripMenuItem})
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
        'SalvaConNomeToolStripMenuItem
        '
        Me.SalvaConNomeToolStripMenuItem.Name = "SalvaConNomeToolStripMenuItem"
        Me.SalvaConNomeToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.SalvaConNomeToolStripMenuItem.Text = "Salva con nome..."
        '
        'FileDiEsempioToolStripMenuItem
        '
        Me.FileDiEsempioToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SolaioN1ToolStripMenuItem, Me.SolaioN2ToolStripMenuItem})
        Me.FileDiEsempioToolStripMenuItem.Name = "FileDiEsempioToolStripMenuItem"
        Me.FileDiEsempioToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.FileDiEsempioToolStripMenuItem.Text = "File di esempio"
        '
        'SolaioN1ToolStripMenuItem
        '
        Me.SolaioN1ToolStripMenuItem.Name = "SolaioN1ToolStripMenuItem"
        Me.SolaioN1ToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.SolaioN1ToolStripMenuItem.Text = "Solaio n.1"
        '
        'SolaioN2ToolStripMenuItem
        '
        Me.SolaioN2ToolStripMenuItem.Name = "SolaioN2ToolStripMenuItem"
        Me.SolaioN2ToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.SolaioN2ToolStripMenuItem.Text = "Solaio n.2"
        '
        'EsciToolStripMenuItem
        '
        Me.EsciToolStripMenuItem.Name = "EsciToolStripMenuItem"
        Me.EsciToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.EsciToolStripMenuItem.Text = "Esci"
        '
        'RelazioneToolStripMenuItem
        '
        Me.RelazioneToolStripMenuItem.Name = "RelazioneToolStripMenuItem"
        Me.RelazioneToolStripMenuItem.Size = New System.Drawing.Size(69, 20)
        Me.RelazioneToolStripMenuItem.Text = "Relazione"
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TerminiDiUtilizzoToolStripMenuItem, Me.InformazioniSuOLYSAFEAPPToolStripMenuItem, Me.AmministrazioneToolStripMenuItem})
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(24, 20)
        Me.InfoToolStripMenuItem.Text = "?"
        '
        'TerminiDiUtilizzoToolStripMenuItem
        '
        Me.TerminiDiUtilizzoToolStripMenuItem.Name = "TerminiDiUtilizzoToolStripMenuItem"
        Me.TerminiDiUtilizzoToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.TerminiDiUtilizzoToolStripMenuItem.Text = "Termini di servizio"
        '
        'InformazioniSuOLYSAFEAPPToolStripMenuItem
        '
        Me.InformazioniSuOLYSAFEAPPToolStripMenuItem.Name = "InformazioniSuOLYSAFEAPPToolStripMenuItem"
        Me.InformazioniSuOLYSAFEAPPToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.InformazioniSuOLYSAFEAPPToolStripMenuItem.Text = "Informazioni su OLY SAFE APP"
        '
        'AmministrazioneToolStripMenuItem
        '
        Me.AmministrazioneToolStripMenuItem.Name = "AmministrazioneToolStripMenuItem"
        Me.AmministrazioneToolStripMenuItem.Size = New System.Drawing.Size(234, 22)
        Me.AmministrazioneToolStripMenuItem.Text = "Pannello Amministratore"
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(264, 24)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(232, 209)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.InitialImage = CType(resources.GetObject("PictureBox3.InitialImage"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(497, 24)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(242, 121)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 10
        Me.PictureBox3.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(40, 500)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(196, 87)
        Me.PictureBox1.TabIndex = 11
        Me.PictureBox1.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(663, 117)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(148, 116)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 11
        Me.PictureBox4.TabStop = False
        '
        'MinozaPB
        '
        Me.MinozaPB.Image = CType(resources.GetObject("MinozaPB.Image"), System.Drawing.Image)
        Me.MinozaPB.Location = New System.Drawing.Point(12, 91)
        Me.MinozaPB.Name = "MinozaPB"
        Me.MinozaPB.Size = New System.Drawing.Size(238, 71)
        Me.MinozaPB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MinozaPB.TabIndex = 0
        Me.MinozaPB.TabStop = False
        '
        'StyleManager1
        '
        Me.StyleManager1.ManagerStyle = DevComponents.DotNetBar.eStyle.Office2010Silver
        '
        'StampaRelBT
        '
        Me.StampaRelBT.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.StampaRelBT.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.StampaRelBT.Enabled = False
        Me.StampaRelBT.Location = New System.Drawing.Point(624, 552)
        Me.StampaRelBT.Name = "StampaRelBT"
        Me.StampaRelBT.Size = New System.Drawing.Size(154, 23)
        Me.StampaRelBT.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.StampaRelBT.TabIndex = 13
        Me.StampaRelBT.Text = "Genera Relazione"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.ClientSize = New System.Drawing.Size(818, 588)
        Me.Controls.Add(Me.StampaRelBT)
        Me.Controls.Add(Me.CalcolaBT)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.MinozaPB)
        Me.Controls.Add(Me.MenuStrip1)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OLY SAFE APP"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MinozaPB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MinozaPB As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Label14 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents TxB_IntTrave As Label
    Friend WithEvents TxB_NTrave As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents htravTB As TextBox
    Friend WithEvents btravTB As TextBox
    Friend WithEvents HsoleTB As TextBox
    Friend WithEvents HsolTB As TextBox
    Friend WithEvents LsolTB As TextBox
    Friend WithEvents LSol As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents TxB_BaseTrave As Label
    Friend WithEvents TxB_AltTrave As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents sLatTB As TextBox
    Friend WithEvents psLatTB As TextBox
    Friend WithEvents bLatTB As TextBox
    Friend WithEvents aLatTB As TextBox
    Friend WithEvents cLatTB As TextBox
    Friend WithEvents sIntTB As TextBox
    Friend WithEvents psIntTB As TextBox
    Friend WithEvents cIntTB As TextBox
    Friend WithEvents bIntTB As TextBox
    Friend WithEvents aIntTB As TextBox
    Friend WithEvents nTravTB As TextBox
    Friend WithEvents iTravTB As TextBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label13 As Label
    Friend WithEvents FsdTB As TextBox
    Friend WithEvents Label15 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents Label30 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents ConnCB As ComboBox
    Friend WithEvents MaltaCB As ComboBox
    Friend WithEvents Label32 As Label
    Friend WithEvents FrdTB As TextBox
    Friend WithEvents Label31 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents VerLabel As Label
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents FileToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InfoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents NuovoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents InformazioniSuOLYSAFEAPPToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents TerminiDiUtilizzoToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents EsciToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents AmministrazioneToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ReteCB As ComboBox
    Friend WithEvents PictureBox3 As PictureBox
    Friend WithEvents ImageList1 As ImageList
    Friend WithEvents PictureBox4 As PictureBox
    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager
    Friend WithEvents CalcolaBT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents StampaRelBT As DevComponents.DotNetBar.ButtonX
    Friend WithEvents SalvaConNomeToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ApriToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents FileDiEsempioToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents SolaioN1ToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RelazioneToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CB_TipoSolaio As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents Label2 As Label
    Friend WithEvents SolaioN2ToolStripMenuItem As ToolStripMenuItem
End Class
