<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Formsettings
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
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelID = New System.Windows.Forms.Label()
        Me.TextID = New System.Windows.Forms.TextBox()
        Me.LabelPSW = New System.Windows.Forms.Label()
        Me.TextPSW = New System.Windows.Forms.TextBox()
        Me.TextPCNAME = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.BTNSTONE = New System.Windows.Forms.Button()
        CType(Me.NumericUpDown1,System.ComponentModel.ISupportInitialize).BeginInit
        Me.SuspendLayout
        '
        'LabelID
        '
        Me.LabelID.AutoSize = true
        Me.LabelID.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelID.ForeColor = System.Drawing.Color.LightGray
        Me.LabelID.Location = New System.Drawing.Point(18, 20)
        Me.LabelID.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelID.Name = "LabelID"
        Me.LabelID.Size = New System.Drawing.Size(70, 21)
        Me.LabelID.TabIndex = 0
        Me.LabelID.Text = "User ID"
        '
        'TextID
        '
        Me.TextID.BackColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.TextID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextID.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.TextID.ForeColor = System.Drawing.Color.LightGray
        Me.TextID.Location = New System.Drawing.Point(122, 16)
        Me.TextID.Margin = New System.Windows.Forms.Padding(4)
        Me.TextID.Name = "TextID"
        Me.TextID.Size = New System.Drawing.Size(160, 28)
        Me.TextID.TabIndex = 1
        Me.TextID.Text = "testuser"
        '
        'LabelPSW
        '
        Me.LabelPSW.AutoSize = true
        Me.LabelPSW.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.LabelPSW.ForeColor = System.Drawing.Color.LightGray
        Me.LabelPSW.Location = New System.Drawing.Point(18, 60)
        Me.LabelPSW.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LabelPSW.Name = "LabelPSW"
        Me.LabelPSW.Size = New System.Drawing.Size(89, 21)
        Me.LabelPSW.TabIndex = 2
        Me.LabelPSW.Text = "Password"
        '
        'TextPSW
        '
        Me.TextPSW.BackColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.TextPSW.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextPSW.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.TextPSW.ForeColor = System.Drawing.Color.LightGray
        Me.TextPSW.Location = New System.Drawing.Point(122, 58)
        Me.TextPSW.Margin = New System.Windows.Forms.Padding(4)
        Me.TextPSW.Name = "TextPSW"
        Me.TextPSW.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextPSW.Size = New System.Drawing.Size(160, 28)
        Me.TextPSW.TabIndex = 3
        Me.TextPSW.Text = "888888"
        '
        'TextPCNAME
        '
        Me.TextPCNAME.BackColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.TextPCNAME.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextPCNAME.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.TextPCNAME.ForeColor = System.Drawing.Color.LightGray
        Me.TextPCNAME.Location = New System.Drawing.Point(458, 16)
        Me.TextPCNAME.Margin = New System.Windows.Forms.Padding(4)
        Me.TextPCNAME.Name = "TextPCNAME"
        Me.TextPCNAME.Size = New System.Drawing.Size(174, 28)
        Me.TextPCNAME.TabIndex = 5
        Me.TextPCNAME.Text = "testpc"
        '
        'Label1
        '
        Me.Label1.AutoSize = true
        Me.Label1.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label1.ForeColor = System.Drawing.Color.LightGray
        Me.Label1.Location = New System.Drawing.Point(314, 20)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(130, 21)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Machine Name"
        '
        'Label2
        '
        Me.Label2.AutoSize = true
        Me.Label2.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.Label2.ForeColor = System.Drawing.Color.LightGray
        Me.Label2.Location = New System.Drawing.Point(328, 60)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(116, 21)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Refresh Rate"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.BackColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.NumericUpDown1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown1.Font = New System.Drawing.Font("Arial", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0,Byte))
        Me.NumericUpDown1.ForeColor = System.Drawing.Color.LightGray
        Me.NumericUpDown1.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown1.Location = New System.Drawing.Point(458, 56)
        Me.NumericUpDown1.Margin = New System.Windows.Forms.Padding(4)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(176, 28)
        Me.NumericUpDown1.TabIndex = 7
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown1.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'BTNSTONE
        '
        Me.BTNSTONE.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.BTNSTONE.FlatAppearance.BorderSize = 0
        Me.BTNSTONE.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BTNSTONE.Font = New System.Drawing.Font("Arial", 8!)
        Me.BTNSTONE.ForeColor = System.Drawing.Color.LightGray
        Me.BTNSTONE.Location = New System.Drawing.Point(256, 93)
        Me.BTNSTONE.Margin = New System.Windows.Forms.Padding(4)
        Me.BTNSTONE.Name = "BTNSTONE"
        Me.BTNSTONE.Size = New System.Drawing.Size(202, 51)
        Me.BTNSTONE.TabIndex = 23
        Me.BTNSTONE.Text = "BelnoVik® 2019"
        Me.BTNSTONE.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BTNSTONE.UseVisualStyleBackColor = True
        '
        'Formsettings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9!, 18!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer), CType(CType(32,Byte),Integer))
        Me.ClientSize = New System.Drawing.Size(664, 118)
        Me.ControlBox = false
        Me.Controls.Add(Me.BTNSTONE)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextPCNAME)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextPSW)
        Me.Controls.Add(Me.LabelPSW)
        Me.Controls.Add(Me.TextID)
        Me.Controls.Add(Me.LabelID)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = false
        Me.MinimizeBox = false
        Me.Name = "Formsettings"
        Me.ShowIcon = false
        Me.ShowInTaskbar = false
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        CType(Me.NumericUpDown1,System.ComponentModel.ISupportInitialize).EndInit
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub

    Friend WithEvents LabelID As Label
    Friend WithEvents TextID As TextBox
    Friend WithEvents LabelPSW As Label
    Friend WithEvents TextPSW As TextBox
    Friend WithEvents TextPCNAME As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents BTNSTONE As Button
End Class
