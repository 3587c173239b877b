<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AccountCreated
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AccountCreated))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.useFree = New System.Windows.Forms.PictureBox()
        Me.signupPremium = New System.Windows.Forms.PictureBox()
        Me.signupStandard = New System.Windows.Forms.PictureBox()
        Me.signupBasic = New System.Windows.Forms.PictureBox()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        CType(Me.useFree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.signupPremium, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.signupStandard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.signupBasic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(8, 92)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(575, 32)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Congratulations your account has been created. You may start sending messages now " & _
            "or " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "for further functionality you may upgrade to one of Securely Sen" & _
            "d's premium packages." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(8, 73)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(232, 16)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Your account has been created!" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Window
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Location = New System.Drawing.Point(-1, -3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(768, 67)
        Me.Panel1.TabIndex = 9
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.DravoVexLogo
        Me.PictureBox1.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(236, 68)
        Me.PictureBox1.TabIndex = 16
        Me.PictureBox1.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.BackgroundImage = My.Resources.Resources.Secure_Pricing_Table
        Me.Panel2.Controls.Add(Me.useFree)
        Me.Panel2.Controls.Add(Me.signupPremium)
        Me.Panel2.Controls.Add(Me.signupStandard)
        Me.Panel2.Controls.Add(Me.signupBasic)
        Me.Panel2.Location = New System.Drawing.Point(12, 132)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(738, 404)
        Me.Panel2.TabIndex = 14
        '
        'useFree
        '
        Me.useFree.Image = My.Resources.Resources.userfree
        Me.useFree.Location = New System.Drawing.Point(215, 360)
        Me.useFree.Name = "useFree"
        Me.useFree.Size = New System.Drawing.Size(107, 34)
        Me.useFree.TabIndex = 15
        Me.useFree.TabStop = False
        '
        'signupPremium
        '
        Me.signupPremium.Image = My.Resources.Resources.signup
        Me.signupPremium.Location = New System.Drawing.Point(595, 360)
        Me.signupPremium.Name = "signupPremium"
        Me.signupPremium.Size = New System.Drawing.Size(107, 34)
        Me.signupPremium.TabIndex = 2
        Me.signupPremium.TabStop = False
        '
        'signupStandard
        '
        Me.signupStandard.Image = My.Resources.Resources.signup
        Me.signupStandard.Location = New System.Drawing.Point(464, 360)
        Me.signupStandard.Name = "signupStandard"
        Me.signupStandard.Size = New System.Drawing.Size(107, 34)
        Me.signupStandard.TabIndex = 1
        Me.signupStandard.TabStop = False
        '
        'signupBasic
        '
        Me.signupBasic.Image = My.Resources.Resources.signup
        Me.signupBasic.Location = New System.Drawing.Point(343, 360)
        Me.signupBasic.Name = "signupBasic"
        Me.signupBasic.Size = New System.Drawing.Size(107, 34)
        Me.signupBasic.TabIndex = 0
        Me.signupBasic.TabStop = False
        '
        'AccountCreated
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.BackgroundImage = My.Resources.Resources.back
        Me.ClientSize = New System.Drawing.Size(762, 543)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AccountCreated"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Account Created"
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        CType(Me.useFree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.signupPremium, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.signupStandard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.signupBasic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents signupPremium As System.Windows.Forms.PictureBox
    Friend WithEvents signupStandard As System.Windows.Forms.PictureBox
    Friend WithEvents signupBasic As System.Windows.Forms.PictureBox
    Friend WithEvents useFree As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
