<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class formMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(formMain))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.panelDefault = New System.Windows.Forms.Panel()
        Me.label_infoDelete = New System.Windows.Forms.Label()
        Me.label_infoEdit = New System.Windows.Forms.Label()
        Me.label_infoCreate = New System.Windows.Forms.Label()
        Me.panelCreate = New System.Windows.Forms.Panel()
        Me.buttonCreateRecord = New System.Windows.Forms.Button()
        Me.panelForm = New System.Windows.Forms.Panel()
        Me.labelApproval3 = New System.Windows.Forms.Label()
        Me.labelApproval_2 = New System.Windows.Forms.Label()
        Me.labelApproval_1 = New System.Windows.Forms.Label()
        Me.textboxApproval_lvl3 = New System.Windows.Forms.TextBox()
        Me.textboxApproval_lvl2 = New System.Windows.Forms.TextBox()
        Me.textboxApproval_lvl1 = New System.Windows.Forms.TextBox()
        Me.labelApproval = New System.Windows.Forms.Label()
        Me.textboxVATNumber = New System.Windows.Forms.TextBox()
        Me.labelVATNumber = New System.Windows.Forms.Label()
        Me.textboxCountry = New System.Windows.Forms.TextBox()
        Me.labelCountry = New System.Windows.Forms.Label()
        Me.textboxCity = New System.Windows.Forms.TextBox()
        Me.labelCity = New System.Windows.Forms.Label()
        Me.textboxPostal = New System.Windows.Forms.TextBox()
        Me.labelPostal = New System.Windows.Forms.Label()
        Me.textboxStreet = New System.Windows.Forms.TextBox()
        Me.labelStreet = New System.Windows.Forms.Label()
        Me.textboxCompany = New System.Windows.Forms.TextBox()
        Me.labelCompany = New System.Windows.Forms.Label()
        Me.labelEnterData = New System.Windows.Forms.Label()
        Me.panelDelete = New System.Windows.Forms.Panel()
        Me.labelDeleteAvailable = New System.Windows.Forms.Label()
        Me.panelEdit = New System.Windows.Forms.Panel()
        Me.labelEditAvailable = New System.Windows.Forms.Label()
        Me.panelLeft = New System.Windows.Forms.Panel()
        Me.buttonDelete = New System.Windows.Forms.Button()
        Me.buttonEdit = New System.Windows.Forms.Button()
        Me.buttonCreate = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.FileSystemWatcher1 = New System.IO.FileSystemWatcher()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pictureboxWarning = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Panel1.SuspendLayout()
        Me.panelDefault.SuspendLayout()
        Me.panelCreate.SuspendLayout()
        Me.panelForm.SuspendLayout()
        Me.panelDelete.SuspendLayout()
        Me.panelEdit.SuspendLayout()
        Me.panelLeft.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FileSystemWatcher1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pictureboxWarning, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel1.Controls.Add(Me.panelDefault)
        Me.Panel1.Controls.Add(Me.panelCreate)
        Me.Panel1.Controls.Add(Me.panelEdit)
        Me.Panel1.Controls.Add(Me.panelDelete)
        Me.Panel1.Controls.Add(Me.panelLeft)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1086, 755)
        Me.Panel1.TabIndex = 0
        '
        'panelDefault
        '
        Me.panelDefault.BackColor = System.Drawing.SystemColors.ControlLight
        Me.panelDefault.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panelDefault.Controls.Add(Me.Label1)
        Me.panelDefault.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelDefault.Location = New System.Drawing.Point(371, 201)
        Me.panelDefault.Name = "panelDefault"
        Me.panelDefault.Size = New System.Drawing.Size(715, 554)
        Me.panelDefault.TabIndex = 8
        '
        'label_infoDelete
        '
        Me.label_infoDelete.AutoSize = True
        Me.label_infoDelete.BackColor = System.Drawing.SystemColors.Control
        Me.label_infoDelete.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.label_infoDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_infoDelete.Location = New System.Drawing.Point(110, 480)
        Me.label_infoDelete.Name = "label_infoDelete"
        Me.label_infoDelete.Size = New System.Drawing.Size(259, 26)
        Me.label_infoDelete.TabIndex = 2
        Me.label_infoDelete.Text = "Remove existing VMD record"
        Me.label_infoDelete.Visible = False
        '
        'label_infoEdit
        '
        Me.label_infoEdit.AutoSize = True
        Me.label_infoEdit.BackColor = System.Drawing.SystemColors.Control
        Me.label_infoEdit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.label_infoEdit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_infoEdit.Location = New System.Drawing.Point(148, 320)
        Me.label_infoEdit.Name = "label_infoEdit"
        Me.label_infoEdit.Size = New System.Drawing.Size(220, 26)
        Me.label_infoEdit.TabIndex = 1
        Me.label_infoEdit.Text = "Edit existing VMD record"
        Me.label_infoEdit.Visible = False
        '
        'label_infoCreate
        '
        Me.label_infoCreate.AutoSize = True
        Me.label_infoCreate.BackColor = System.Drawing.SystemColors.Control
        Me.label_infoCreate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.label_infoCreate.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_infoCreate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label_infoCreate.Location = New System.Drawing.Point(154, 160)
        Me.label_infoCreate.Name = "label_infoCreate"
        Me.label_infoCreate.Size = New System.Drawing.Size(215, 26)
        Me.label_infoCreate.TabIndex = 0
        Me.label_infoCreate.Text = "Create new VMD record"
        Me.label_infoCreate.Visible = False
        '
        'panelCreate
        '
        Me.panelCreate.BackColor = System.Drawing.SystemColors.ControlLight
        Me.panelCreate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panelCreate.Controls.Add(Me.buttonCreateRecord)
        Me.panelCreate.Controls.Add(Me.panelForm)
        Me.panelCreate.Controls.Add(Me.labelEnterData)
        Me.panelCreate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelCreate.Location = New System.Drawing.Point(371, 201)
        Me.panelCreate.Name = "panelCreate"
        Me.panelCreate.Size = New System.Drawing.Size(715, 554)
        Me.panelCreate.TabIndex = 5
        '
        'buttonCreateRecord
        '
        Me.buttonCreateRecord.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buttonCreateRecord.Location = New System.Drawing.Point(82, 468)
        Me.buttonCreateRecord.Name = "buttonCreateRecord"
        Me.buttonCreateRecord.Size = New System.Drawing.Size(169, 34)
        Me.buttonCreateRecord.TabIndex = 2
        Me.buttonCreateRecord.Text = "Create VMD record"
        Me.buttonCreateRecord.UseVisualStyleBackColor = True
        '
        'panelForm
        '
        Me.panelForm.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.panelForm.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panelForm.Controls.Add(Me.labelApproval3)
        Me.panelForm.Controls.Add(Me.labelApproval_2)
        Me.panelForm.Controls.Add(Me.labelApproval_1)
        Me.panelForm.Controls.Add(Me.textboxApproval_lvl3)
        Me.panelForm.Controls.Add(Me.textboxApproval_lvl2)
        Me.panelForm.Controls.Add(Me.textboxApproval_lvl1)
        Me.panelForm.Controls.Add(Me.labelApproval)
        Me.panelForm.Controls.Add(Me.textboxVATNumber)
        Me.panelForm.Controls.Add(Me.labelVATNumber)
        Me.panelForm.Controls.Add(Me.textboxCountry)
        Me.panelForm.Controls.Add(Me.labelCountry)
        Me.panelForm.Controls.Add(Me.textboxCity)
        Me.panelForm.Controls.Add(Me.labelCity)
        Me.panelForm.Controls.Add(Me.textboxPostal)
        Me.panelForm.Controls.Add(Me.labelPostal)
        Me.panelForm.Controls.Add(Me.textboxStreet)
        Me.panelForm.Controls.Add(Me.labelStreet)
        Me.panelForm.Controls.Add(Me.textboxCompany)
        Me.panelForm.Controls.Add(Me.labelCompany)
        Me.panelForm.Location = New System.Drawing.Point(78, 94)
        Me.panelForm.Name = "panelForm"
        Me.panelForm.Size = New System.Drawing.Size(560, 333)
        Me.panelForm.TabIndex = 1
        '
        'labelApproval3
        '
        Me.labelApproval3.AutoSize = True
        Me.labelApproval3.Location = New System.Drawing.Point(414, 256)
        Me.labelApproval3.Name = "labelApproval3"
        Me.labelApproval3.Size = New System.Drawing.Size(13, 13)
        Me.labelApproval3.TabIndex = 18
        Me.labelApproval3.Text = "3"
        '
        'labelApproval_2
        '
        Me.labelApproval_2.AutoSize = True
        Me.labelApproval_2.Location = New System.Drawing.Point(314, 256)
        Me.labelApproval_2.Name = "labelApproval_2"
        Me.labelApproval_2.Size = New System.Drawing.Size(13, 13)
        Me.labelApproval_2.TabIndex = 17
        Me.labelApproval_2.Text = "2"
        '
        'labelApproval_1
        '
        Me.labelApproval_1.AutoSize = True
        Me.labelApproval_1.Location = New System.Drawing.Point(214, 256)
        Me.labelApproval_1.Name = "labelApproval_1"
        Me.labelApproval_1.Size = New System.Drawing.Size(13, 13)
        Me.labelApproval_1.TabIndex = 16
        Me.labelApproval_1.Text = "1"
        '
        'textboxApproval_lvl3
        '
        Me.textboxApproval_lvl3.Location = New System.Drawing.Point(420, 261)
        Me.textboxApproval_lvl3.Name = "textboxApproval_lvl3"
        Me.textboxApproval_lvl3.Size = New System.Drawing.Size(85, 20)
        Me.textboxApproval_lvl3.TabIndex = 15
        '
        'textboxApproval_lvl2
        '
        Me.textboxApproval_lvl2.Location = New System.Drawing.Point(320, 261)
        Me.textboxApproval_lvl2.Name = "textboxApproval_lvl2"
        Me.textboxApproval_lvl2.Size = New System.Drawing.Size(85, 20)
        Me.textboxApproval_lvl2.TabIndex = 14
        '
        'textboxApproval_lvl1
        '
        Me.textboxApproval_lvl1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.textboxApproval_lvl1.Location = New System.Drawing.Point(220, 261)
        Me.textboxApproval_lvl1.Name = "textboxApproval_lvl1"
        Me.textboxApproval_lvl1.Size = New System.Drawing.Size(85, 20)
        Me.textboxApproval_lvl1.TabIndex = 13
        '
        'labelApproval
        '
        Me.labelApproval.AutoSize = True
        Me.labelApproval.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelApproval.Location = New System.Drawing.Point(47, 259)
        Me.labelApproval.Name = "labelApproval"
        Me.labelApproval.Size = New System.Drawing.Size(110, 20)
        Me.labelApproval.TabIndex = 12
        Me.labelApproval.Text = "Approval level:"
        '
        'textboxVATNumber
        '
        Me.textboxVATNumber.Location = New System.Drawing.Point(220, 225)
        Me.textboxVATNumber.Name = "textboxVATNumber"
        Me.textboxVATNumber.Size = New System.Drawing.Size(109, 20)
        Me.textboxVATNumber.TabIndex = 11
        '
        'labelVATNumber
        '
        Me.labelVATNumber.AutoSize = True
        Me.labelVATNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelVATNumber.Location = New System.Drawing.Point(47, 223)
        Me.labelVATNumber.Name = "labelVATNumber"
        Me.labelVATNumber.Size = New System.Drawing.Size(104, 20)
        Me.labelVATNumber.TabIndex = 10
        Me.labelVATNumber.Text = "VAT Number:"
        '
        'textboxCountry
        '
        Me.textboxCountry.Location = New System.Drawing.Point(220, 189)
        Me.textboxCountry.Name = "textboxCountry"
        Me.textboxCountry.Size = New System.Drawing.Size(109, 20)
        Me.textboxCountry.TabIndex = 9
        '
        'labelCountry
        '
        Me.labelCountry.AutoSize = True
        Me.labelCountry.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelCountry.Location = New System.Drawing.Point(47, 187)
        Me.labelCountry.Name = "labelCountry"
        Me.labelCountry.Size = New System.Drawing.Size(68, 20)
        Me.labelCountry.TabIndex = 8
        Me.labelCountry.Text = "Country:"
        '
        'textboxCity
        '
        Me.textboxCity.Location = New System.Drawing.Point(220, 153)
        Me.textboxCity.Name = "textboxCity"
        Me.textboxCity.Size = New System.Drawing.Size(109, 20)
        Me.textboxCity.TabIndex = 7
        '
        'labelCity
        '
        Me.labelCity.AutoSize = True
        Me.labelCity.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelCity.Location = New System.Drawing.Point(47, 151)
        Me.labelCity.Name = "labelCity"
        Me.labelCity.Size = New System.Drawing.Size(39, 20)
        Me.labelCity.TabIndex = 6
        Me.labelCity.Text = "City:"
        '
        'textboxPostal
        '
        Me.textboxPostal.Location = New System.Drawing.Point(220, 117)
        Me.textboxPostal.Name = "textboxPostal"
        Me.textboxPostal.Size = New System.Drawing.Size(109, 20)
        Me.textboxPostal.TabIndex = 5
        '
        'labelPostal
        '
        Me.labelPostal.AutoSize = True
        Me.labelPostal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelPostal.Location = New System.Drawing.Point(47, 115)
        Me.labelPostal.Name = "labelPostal"
        Me.labelPostal.Size = New System.Drawing.Size(96, 20)
        Me.labelPostal.TabIndex = 4
        Me.labelPostal.Text = "Postal code:"
        '
        'textboxStreet
        '
        Me.textboxStreet.Location = New System.Drawing.Point(220, 81)
        Me.textboxStreet.Name = "textboxStreet"
        Me.textboxStreet.Size = New System.Drawing.Size(284, 20)
        Me.textboxStreet.TabIndex = 3
        '
        'labelStreet
        '
        Me.labelStreet.AutoSize = True
        Me.labelStreet.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelStreet.Location = New System.Drawing.Point(47, 79)
        Me.labelStreet.Name = "labelStreet"
        Me.labelStreet.Size = New System.Drawing.Size(118, 20)
        Me.labelStreet.TabIndex = 2
        Me.labelStreet.Text = "Street address:"
        '
        'textboxCompany
        '
        Me.textboxCompany.Location = New System.Drawing.Point(220, 43)
        Me.textboxCompany.Name = "textboxCompany"
        Me.textboxCompany.Size = New System.Drawing.Size(284, 20)
        Me.textboxCompany.TabIndex = 1
        '
        'labelCompany
        '
        Me.labelCompany.AutoSize = True
        Me.labelCompany.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelCompany.Location = New System.Drawing.Point(47, 43)
        Me.labelCompany.Name = "labelCompany"
        Me.labelCompany.Size = New System.Drawing.Size(124, 20)
        Me.labelCompany.TabIndex = 0
        Me.labelCompany.Text = "Company name:"
        '
        'labelEnterData
        '
        Me.labelEnterData.AutoSize = True
        Me.labelEnterData.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelEnterData.Location = New System.Drawing.Point(77, 40)
        Me.labelEnterData.Name = "labelEnterData"
        Me.labelEnterData.Size = New System.Drawing.Size(332, 29)
        Me.labelEnterData.TabIndex = 0
        Me.labelEnterData.Text = "Please enter new vendor data"
        '
        'panelDelete
        '
        Me.panelDelete.BackColor = System.Drawing.SystemColors.ControlLight
        Me.panelDelete.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panelDelete.Controls.Add(Me.PictureBox2)
        Me.panelDelete.Controls.Add(Me.labelDeleteAvailable)
        Me.panelDelete.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelDelete.Location = New System.Drawing.Point(371, 201)
        Me.panelDelete.Name = "panelDelete"
        Me.panelDelete.Size = New System.Drawing.Size(715, 554)
        Me.panelDelete.TabIndex = 7
        '
        'labelDeleteAvailable
        '
        Me.labelDeleteAvailable.AutoSize = True
        Me.labelDeleteAvailable.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.labelDeleteAvailable.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.labelDeleteAvailable.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelDeleteAvailable.Location = New System.Drawing.Point(80, 40)
        Me.labelDeleteAvailable.Name = "labelDeleteAvailable"
        Me.labelDeleteAvailable.Size = New System.Drawing.Size(538, 31)
        Me.labelDeleteAvailable.TabIndex = 0
        Me.labelDeleteAvailable.Text = "You have no authorization to start this transaction."
        '
        'panelEdit
        '
        Me.panelEdit.BackColor = System.Drawing.SystemColors.ControlLight
        Me.panelEdit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panelEdit.Controls.Add(Me.pictureboxWarning)
        Me.panelEdit.Controls.Add(Me.labelEditAvailable)
        Me.panelEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelEdit.Location = New System.Drawing.Point(371, 201)
        Me.panelEdit.Name = "panelEdit"
        Me.panelEdit.Size = New System.Drawing.Size(715, 554)
        Me.panelEdit.TabIndex = 6
        '
        'labelEditAvailable
        '
        Me.labelEditAvailable.AutoSize = True
        Me.labelEditAvailable.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.labelEditAvailable.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.labelEditAvailable.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelEditAvailable.Location = New System.Drawing.Point(80, 40)
        Me.labelEditAvailable.Name = "labelEditAvailable"
        Me.labelEditAvailable.Size = New System.Drawing.Size(538, 31)
        Me.labelEditAvailable.TabIndex = 0
        Me.labelEditAvailable.Text = "You have no authorization to start this transaction."
        '
        'panelLeft
        '
        Me.panelLeft.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.panelLeft.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.panelLeft.Controls.Add(Me.label_infoDelete)
        Me.panelLeft.Controls.Add(Me.label_infoCreate)
        Me.panelLeft.Controls.Add(Me.label_infoEdit)
        Me.panelLeft.Controls.Add(Me.buttonDelete)
        Me.panelLeft.Controls.Add(Me.buttonEdit)
        Me.panelLeft.Controls.Add(Me.buttonCreate)
        Me.panelLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.panelLeft.Location = New System.Drawing.Point(0, 201)
        Me.panelLeft.Name = "panelLeft"
        Me.panelLeft.Size = New System.Drawing.Size(371, 554)
        Me.panelLeft.TabIndex = 4
        '
        'buttonDelete
        '
        Me.buttonDelete.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.buttonDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.buttonDelete.Dock = System.Windows.Forms.DockStyle.Top
        Me.buttonDelete.FlatAppearance.BorderSize = 0
        Me.buttonDelete.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.buttonDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buttonDelete.Image = CType(resources.GetObject("buttonDelete.Image"), System.Drawing.Image)
        Me.buttonDelete.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.buttonDelete.Location = New System.Drawing.Point(0, 320)
        Me.buttonDelete.Name = "buttonDelete"
        Me.buttonDelete.Size = New System.Drawing.Size(367, 160)
        Me.buttonDelete.TabIndex = 1
        Me.buttonDelete.Text = "    VMD delete"
        Me.buttonDelete.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.buttonDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.buttonDelete.UseVisualStyleBackColor = False
        '
        'buttonEdit
        '
        Me.buttonEdit.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.buttonEdit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.buttonEdit.Dock = System.Windows.Forms.DockStyle.Top
        Me.buttonEdit.FlatAppearance.BorderSize = 0
        Me.buttonEdit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.buttonEdit.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buttonEdit.Image = CType(resources.GetObject("buttonEdit.Image"), System.Drawing.Image)
        Me.buttonEdit.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.buttonEdit.Location = New System.Drawing.Point(0, 160)
        Me.buttonEdit.Name = "buttonEdit"
        Me.buttonEdit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.buttonEdit.Size = New System.Drawing.Size(367, 160)
        Me.buttonEdit.TabIndex = 2
        Me.buttonEdit.Text = "    VMD edit"
        Me.buttonEdit.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.buttonEdit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.buttonEdit.UseVisualStyleBackColor = False
        '
        'buttonCreate
        '
        Me.buttonCreate.BackColor = System.Drawing.SystemColors.AppWorkspace
        Me.buttonCreate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.buttonCreate.Dock = System.Windows.Forms.DockStyle.Top
        Me.buttonCreate.FlatAppearance.BorderSize = 0
        Me.buttonCreate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.buttonCreate.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buttonCreate.Image = CType(resources.GetObject("buttonCreate.Image"), System.Drawing.Image)
        Me.buttonCreate.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.buttonCreate.Location = New System.Drawing.Point(0, 0)
        Me.buttonCreate.Name = "buttonCreate"
        Me.buttonCreate.Size = New System.Drawing.Size(367, 160)
        Me.buttonCreate.TabIndex = 3
        Me.buttonCreate.Text = "VMD create"
        Me.buttonCreate.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.buttonCreate.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.buttonCreate.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1086, 201)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'FileSystemWatcher1
        '
        Me.FileSystemWatcher1.EnableRaisingEvents = True
        Me.FileSystemWatcher1.SynchronizingObject = Me
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(73, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(569, 118)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Welcome user „training"" to the JalmeTia ERP –" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Vendor Master Data modu" &
    "le." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Please find your transactions" &
    " in the panel on the left."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pictureboxWarning
        '
        Me.pictureboxWarning.Image = CType(resources.GetObject("pictureboxWarning.Image"), System.Drawing.Image)
        Me.pictureboxWarning.InitialImage = Nothing
        Me.pictureboxWarning.Location = New System.Drawing.Point(40, 40)
        Me.pictureboxWarning.Name = "pictureboxWarning"
        Me.pictureboxWarning.Size = New System.Drawing.Size(32, 32)
        Me.pictureboxWarning.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pictureboxWarning.TabIndex = 1
        Me.pictureboxWarning.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.InitialImage = Nothing
        Me.PictureBox2.Location = New System.Drawing.Point(40, 40)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 2
        Me.PictureBox2.TabStop = False
        '
        'formMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1086, 755)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "formMain"
        Me.Text = "JalmeTia ERP"
        Me.Panel1.ResumeLayout(False)
        Me.panelDefault.ResumeLayout(False)
        Me.panelDefault.PerformLayout()
        Me.panelCreate.ResumeLayout(False)
        Me.panelCreate.PerformLayout()
        Me.panelForm.ResumeLayout(False)
        Me.panelForm.PerformLayout()
        Me.panelDelete.ResumeLayout(False)
        Me.panelDelete.PerformLayout()
        Me.panelEdit.ResumeLayout(False)
        Me.panelEdit.PerformLayout()
        Me.panelLeft.ResumeLayout(False)
        Me.panelLeft.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FileSystemWatcher1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pictureboxWarning, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents buttonDelete As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents buttonCreate As Button
    Friend WithEvents buttonEdit As Button
    Friend WithEvents FileSystemWatcher1 As IO.FileSystemWatcher
    Friend WithEvents panelCreate As Panel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents panelLeft As Panel
    Friend WithEvents panelForm As Panel
    Friend WithEvents textboxPostal As TextBox
    Friend WithEvents labelPostal As Label
    Friend WithEvents textboxStreet As TextBox
    Friend WithEvents labelStreet As Label
    Friend WithEvents textboxCompany As TextBox
    Friend WithEvents labelCompany As Label
    Friend WithEvents labelEnterData As Label
    Friend WithEvents textboxCountry As TextBox
    Friend WithEvents labelCountry As Label
    Friend WithEvents textboxCity As TextBox
    Friend WithEvents labelCity As Label
    Friend WithEvents textboxVATNumber As TextBox
    Friend WithEvents labelVATNumber As Label
    Friend WithEvents textboxApproval_lvl3 As TextBox
    Friend WithEvents textboxApproval_lvl2 As TextBox
    Friend WithEvents textboxApproval_lvl1 As TextBox
    Friend WithEvents labelApproval As Label
    Friend WithEvents labelApproval3 As Label
    Friend WithEvents labelApproval_2 As Label
    Friend WithEvents labelApproval_1 As Label
    Friend WithEvents panelDefault As Panel
    Friend WithEvents panelDelete As Panel
    Friend WithEvents labelDeleteAvailable As Label
    Friend WithEvents panelEdit As Panel
    Friend WithEvents labelEditAvailable As Label
    Friend WithEvents label_infoDelete As Label
    Friend WithEvents label_infoEdit As Label
    Friend WithEvents label_infoCreate As Label
    Friend WithEvents buttonCreateRecord As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents pictureboxWarning As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
End Class
