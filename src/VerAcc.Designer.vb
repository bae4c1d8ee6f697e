<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VerAcc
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VerAcc))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PWDTB = New System.Windows.Forms.TextBox()
        Me.AccBTN = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(22, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Password:"
        '
        'PWDTB
        '
        Me.PWDTB.Location = New System.Drawing.Point(86, 30)
        Me.PWDTB.Name = "PWDTB"
        Me.PWDTB.Size = New System.Drawing.Size(100, 20)
        Me.PWDTB.TabIndex = 1
        Me.PWDTB.UseSystemPasswordChar = True
        '
        'AccBTN
        '
        Me.AccBTN.BackColor = System.Drawing.Color.White
        Me.AccBTN.Location = New System.Drawing.Point(58, 67)
        Me.AccBTN.Name = "AccBTN"
        Me.AccBTN.Size = New System.Drawing.Size(92, 23)
        Me.AccBTN.TabIndex = 2
        Me.AccBTN.Text = "Accedi"
        Me.AccBTN.UseVisualStyleBackColor = False
        '
        'VerAcc
        '
        Me.AcceptButton = Me.AccBTN
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(222, 102)
        Me.Controls.Add(Me.AccBTN)
        Me.Controls.Add(Me.PWDTB)
        Me.Controls.Add(Me.Label1)
        Me.DoubleBuffered = True
        Me.EnableGlass = False
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "VerAcc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Dati di accesso"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents PWDTB As TextBox
    Friend WithEvents AccBTN As Button
End Class
