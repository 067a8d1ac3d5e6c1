<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class formLogin
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formLogin))
        Me.imageLogo = New System.Windows.Forms.PictureBox()
        Me.labelWelcome = New System.Windows.Forms.Label()
        Me.labelEnterCredentials = New System.Windows.Forms.Label()
        Me.labelUser = New System.Windows.Forms.Label()
        Me.labelPassword = New System.Windows.Forms.Label()
        Me.textboxUser = New System.Windows.Forms.TextBox()
        Me.textboxPassword = New System.Windows.Forms.TextBox()
        Me.buttonLogin = New System.Windows.Forms.Button()
        CType(Me.imageLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'imageLogo
        '
        Me.imageLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.imageLogo.Image = CType(resources.GetObject("imageLogo.Image"), System.Drawing.Image)
        Me.imageLogo.Location = New System.Drawing.Point(322, 361)
        Me.imageLogo.Name = "imageLogo"
        Me.imageLogo.Size = New System.Drawing.Size(142, 81)
        Me.imageLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.imageLogo.TabIndex = 1
        Me.imageLogo.TabStop = False
        '
        'labelWelcome
        '
        Me.labelWelcome.AutoSize = True
        Me.labelWelcome.Font = New System.Drawing.Font("Arial Rounded MT Bold", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelWelcome.Location = New System.Drawing.Point(192, 33)
        Me.labelWelcome.Name = "labelWelcome"
        Me.labelWelcome.Size = New System.Drawing.Size(404, 43)
        Me.labelWelcome.TabIndex = 4
        Me.labelWelcome.Text = "Welcome to your ERP"
        Me.labelWelcome.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labelEnterCredentials
        '
        Me.labelEnterCredentials.AutoSize = True
        Me.labelEnterCredentials.Font = New System.Drawing.Font("Arial Rounded MT Bold", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelEnterCredentials.Location = New System.Drawing.Point(240, 121)
        Me.labelEnterCredentials.Name = "labelEnterCredentials"
        Me.labelEnterCredentials.Size = New System.Drawing.Size(304, 24)
        Me.labelEnterCredentials.TabIndex = 5
        Me.labelEnterCredentials.Text = "Please enter your credentials"
        Me.labelEnterCredentials.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'labelUser
        '
        Me.labelUser.AutoSize = True
        Me.labelUser.Font = New System.Drawing.Font("Arial Rounded MT Bold", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelUser.Location = New System.Drawing.Point(278, 188)
        Me.labelUser.Name = "labelUser"
        Me.labelUser.Size = New System.Drawing.Size(46, 17)
        Me.labelUser.TabIndex = 6
        Me.labelUser.Text = "user:"
        '
        'labelPassword
        '
        Me.labelPassword.AutoSize = True
        Me.labelPassword.Font = New System.Drawing.Font("Arial Rounded MT Bold", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelPassword.Location = New System.Drawing.Point(278, 223)
        Me.labelPassword.Name = "labelPassword"
        Me.labelPassword.Size = New System.Drawing.Size(84, 17)
        Me.labelPassword.TabIndex = 7
        Me.labelPassword.Text = "password:"
        '
        'textboxUser
        '
        Me.textboxUser.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.textboxUser.Location = New System.Drawing.Point(377, 188)
        Me.textboxUser.Name = "textboxUser"
        Me.textboxUser.Size = New System.Drawing.Size(131, 20)
        Me.textboxUser.TabIndex = 8
        '
        'textboxPassword
        '
        Me.textboxPassword.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.textboxPassword.Location = New System.Drawing.Point(377, 223)
        Me.textboxPassword.Name = "textboxPassword"
        Me.textboxPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.textboxPassword.Size = New System.Drawing.Size(131, 20)
        Me.textboxPassword.TabIndex = 9
        '
        'buttonLogin
        '
        Me.buttonLogin.Location = New System.Drawing.Point(327, 278)
        Me.buttonLogin.Name = "buttonLogin"
        Me.buttonLogin.Size = New System.Drawing.Size(131, 29)
        Me.buttonLogin.TabIndex = 10
        Me.buttonLogin.Text = "log in"
        Me.buttonLogin.UseVisualStyleBackColor = True
        '
        'formLogin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ClientSize = New System.Drawing.Size(794, 471)
        Me.Controls.Add(Me.buttonLogin)
        Me.Controls.Add(Me.textboxPassword)
        Me.Controls.Add(Me.textboxUser)
        Me.Controls.Add(Me.labelPassword)
        Me.Controls.Add(Me.labelUser)
        Me.Controls.Add(Me.labelEnterCredentials)
        Me.Controls.Add(Me.labelWelcome)
        Me.Controls.Add(Me.imageLogo)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "formLogin"
        Me.Text = "JalmeTia ERP Login"
        CType(Me.imageLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents imageLogo As PictureBox
    Friend WithEvents labelWelcome As Label
    Friend WithEvents labelEnterCredentials As Label
    Friend WithEvents labelUser As Label
    Friend WithEvents labelPassword As Label
    Friend WithEvents textboxUser As TextBox
    Friend WithEvents textboxPassword As TextBox
    Friend WithEvents buttonLogin As Button
End Class
