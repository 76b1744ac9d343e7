<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MDIParent1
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MDIParent1))
        Me.ToolStripStatusBalance = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblinfo = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PanelUser = New System.Windows.Forms.Panel()
        Me.btnucancel = New System.Windows.Forms.Button()
        Me.btnuok = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtuusername = New System.Windows.Forms.TextBox()
        Me.txtumobileno = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PanelPayment = New System.Windows.Forms.Panel()
        Me.btnpcancel = New System.Windows.Forms.Button()
        Me.btnpok = New System.Windows.Forms.Button()
        Me.lblptitle = New System.Windows.Forms.Label()
        Me.txtpamount = New System.Windows.Forms.TextBox()
        Me.txtpmobileno = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.rbdth = New System.Windows.Forms.RadioButton()
        Me.rbstv = New System.Windows.Forms.RadioButton()
        Me.PanelDownlineBalance = New System.Windows.Forms.Panel()
        Me.btndcancel = New System.Windows.Forms.Button()
        Me.btndok = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtdmobileno = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.rbrecharge = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cmbcompany = New System.Windows.Forms.ComboBox()
        Me.txtamount = New System.Windows.Forms.TextBox()
        Me.txtmobileno = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtsmobileno = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.txtnews = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lblbalance = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.btnBalanceEnq = New System.Windows.Forms.Button()
        Me.cmdsearch = New System.Windows.Forms.Button()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.btnMobileRecharge = New System.Windows.Forms.Button()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnRegistration = New System.Windows.Forms.Button()
        Me.btnDownlineBalance = New System.Windows.Forms.Button()
        Me.btnLast25 = New System.Windows.Forms.Button()
        Me.btnLogout = New System.Windows.Forms.Button()
        Me.btnViewPayment = New System.Windows.Forms.Button()
        Me.btnCreditList = New System.Windows.Forms.Button()
        Me.btnDebitList = New System.Windows.Forms.Button()
        Me.btnPaymentTransfer = New System.Windows.Forms.Button()
        Me.btnPaymentRevert = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.PanelUser.SuspendLayout()
        Me.PanelPayment.SuspendLayout()
        Me.PanelDownlineBalance.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStripStatusBalance
        '
        Me.ToolStripStatusBalance.BackColor = System.Drawing.Color.Navy
        Me.ToolStripStatusBalance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripStatusBalance.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ToolStripStatusBalance.Name = "ToolStripStatusBalance"
        Me.ToolStripStatusBalance.Size = New System.Drawing.Size(85, 17)
        Me.ToolStripStatusBalance.Text = "Your Balance"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.AliceBlue
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.lblinfo)
        Me.Panel1.Controls.Add(Me.btnRegistration)
        Me.Panel1.Controls.Add(Me.btnDownlineBalance)
        Me.Panel1.Controls.Add(Me.btnLast25)
        Me.Panel1.Controls.Add(Me.btnLogout)
        Me.Panel1.Controls.Add(Me.btnViewPayment)
        Me.Panel1.Controls.Add(Me.btnCreditList)
        Me.Panel1.Controls.Add(Me.btnDebitList)
        Me.Panel1.Controls.Add(Me.btnPaymentTransfer)
        Me.Panel1.Controls.Add(Me.btnPaymentRevert)
        Me.Panel1.ForeColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(0, 60)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(190, 531)
        Me.Panel1.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(48, 463)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 24)
        Me.Label5.TabIndex = 31
        Me.Label5.Text = "Help Line"
        '
        'lblinfo
        '
        Me.lblinfo.AutoSize = True
        Me.lblinfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblinfo.ForeColor = System.Drawing.Color.Black
        Me.lblinfo.Location = New System.Drawing.Point(36, 494)
        Me.lblinfo.Name = "lblinfo"
        Me.lblinfo.Size = New System.Drawing.Size(120, 24)
        Me.lblinfo.TabIndex = 31
        Me.lblinfo.Text = "5550100100"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 200
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.PanelUser)
        Me.GroupBox1.Controls.Add(Me.PanelPayment)
        Me.GroupBox1.Controls.Add(Me.rbdth)
        Me.GroupBox1.Controls.Add(Me.rbstv)
        Me.GroupBox1.Controls.Add(Me.PanelDownlineBalance)
        Me.GroupBox1.Controls.Add(Me.rbrecharge)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.cmbcompany)
        Me.GroupBox1.Controls.Add(Me.txtamount)
        Me.GroupBox1.Controls.Add(Me.txtmobileno)
        Me.GroupBox1.Controls.Add(Me.btnMobileRecharge)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(199, 138)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(623, 278)
        Me.GroupBox1.TabIndex = 26
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Recharge Details"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(122, 23)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 34
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'PanelUser
        '
        Me.PanelUser.BackColor = System.Drawing.Color.LemonChiffon
        Me.PanelUser.Controls.Add(Me.btnucancel)
        Me.PanelUser.Controls.Add(Me.btnuok)
        Me.PanelUser.Controls.Add(Me.Label9)
        Me.PanelUser.Controls.Add(Me.txtuusername)
        Me.PanelUser.Controls.Add(Me.txtumobileno)
        Me.PanelUser.Controls.Add(Me.Label11)
        Me.PanelUser.Controls.Add(Me.Label12)
        Me.PanelUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelUser.Location = New System.Drawing.Point(165, 101)
        Me.PanelUser.Name = "PanelUser"
        Me.PanelUser.Size = New System.Drawing.Size(331, 196)
        Me.PanelUser.TabIndex = 33
        '
        'btnucancel
        '
        Me.btnucancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnucancel.Location = New System.Drawing.Point(173, 130)
        Me.btnucancel.Name = "btnucancel"
        Me.btnucancel.Size = New System.Drawing.Size(78, 27)
        Me.btnucancel.TabIndex = 3
        Me.btnucancel.Text = "Cancel"
        Me.btnucancel.UseVisualStyleBackColor = True
        '
        'btnuok
        '
        Me.btnuok.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnuok.Location = New System.Drawing.Point(78, 132)
        Me.btnuok.Name = "btnuok"
        Me.btnuok.Size = New System.Drawing.Size(78, 27)
        Me.btnuok.TabIndex = 2
        Me.btnuok.Text = "Ok"
        Me.btnuok.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(116, 25)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(106, 20)
        Me.Label9.TabIndex = 4
        Me.Label9.Text = "Create User"
        '
        'txtuusername
        '
        Me.txtuusername.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtuusername.Location = New System.Drawing.Point(139, 61)
        Me.txtuusername.Name = "txtuusername"
        Me.txtuusername.Size = New System.Drawing.Size(146, 24)
        Me.txtuusername.TabIndex = 0
        '
        'txtumobileno
        '
        Me.txtumobileno.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtumobileno.Location = New System.Drawing.Point(139, 91)
        Me.txtumobileno.Name = "txtumobileno"
        Me.txtumobileno.Size = New System.Drawing.Size(146, 24)
        Me.txtumobileno.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(30, 64)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(103, 18)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "User Name :"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(43, 94)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 18)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Mobile No:"
        '
        'PanelPayment
        '
        Me.PanelPayment.BackColor = System.Drawing.Color.LemonChiffon
        Me.PanelPayment.Controls.Add(Me.btnpcancel)
        Me.PanelPayment.Controls.Add(Me.btnpok)
        Me.PanelPayment.Controls.Add(Me.lblptitle)
        Me.PanelPayment.Controls.Add(Me.txtpamount)
        Me.PanelPayment.Controls.Add(Me.txtpmobileno)
        Me.PanelPayment.Controls.Add(Me.Label7)
        Me.PanelPayment.Controls.Add(Me.Label6)
        Me.PanelPayment.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelPayment.Location = New System.Drawing.Point(3, 238)
        Me.PanelPayment.Name = "PanelPayment"
        Me.PanelPayment.Size = New System.Drawing.Size(331, 196)
        Me.PanelPayment.TabIndex = 31
        '
        'btnpcancel
        '
        Me.btnpcancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnpcancel.Location = New System.Drawing.Point(173, 130)
        Me.btnpcancel.Name = "btnpcancel"
        Me.btnpcancel.Size = New System.Drawing.Size(78, 27)
        Me.btnpcancel.TabIndex = 3
        Me.btnpcancel.Text = "Cancel"
        Me.btnpcancel.UseVisualStyleBackColor = True
        '
        'btnpok
        '
        Me.btnpok.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnpok.Location = New System.Drawing.Point(78, 132)
        Me.btnpok.Name = "btnpok"
        Me.btnpok.Size = New System.Drawing.Size(78, 27)
        Me.btnpok.TabIndex = 2
        Me.btnpok.Text = "Ok"
        Me.btnpok.UseVisualStyleBackColor = True
        '
        'lblptitle
        '
        Me.lblptitle.AutoSize = True
        Me.lblptitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblptitle.Location = New System.Drawing.Point(116, 25)
        Me.lblptitle.Name = "lblptitle"
        Me.lblptitle.Size = New System.Drawing.Size(43, 20)
        Me.lblptitle.TabIndex = 4
        Me.lblptitle.Text = "Title"
        '
        'txtpamount
        '
        Me.txtpamount.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpamount.Location = New System.Drawing.Point(132, 91)
        Me.txtpamount.Name = "txtpamount"
        Me.txtpamount.Size = New System.Drawing.Size(146, 24)
        Me.txtpamount.TabIndex = 1
        '
        'txtpmobileno
        '
        Me.txtpmobileno.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtpmobileno.Location = New System.Drawing.Point(132, 62)
        Me.txtpmobileno.Name = "txtpmobileno"
        Me.txtpmobileno.Size = New System.Drawing.Size(146, 24)
        Me.txtpmobileno.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(53, 94)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(75, 18)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "Amount :"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(38, 65)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 18)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Mobile No:"
        '
        'rbdth
        '
        Me.rbdth.AutoSize = True
        Me.rbdth.Location = New System.Drawing.Point(537, 23)
        Me.rbdth.Name = "rbdth"
        Me.rbdth.Size = New System.Drawing.Size(63, 24)
        Me.rbdth.TabIndex = 2
        Me.rbdth.Text = "DTH"
        Me.rbdth.UseVisualStyleBackColor = True
        '
        'rbstv
        '
        Me.rbstv.AutoSize = True
        Me.rbstv.Location = New System.Drawing.Point(473, 23)
        Me.rbstv.Name = "rbstv"
        Me.rbstv.Size = New System.Drawing.Size(61, 24)
        Me.rbstv.TabIndex = 1
        Me.rbstv.Text = "STV"
        Me.rbstv.UseVisualStyleBackColor = True
        '
        'PanelDownlineBalance
        '
        Me.PanelDownlineBalance.BackColor = System.Drawing.Color.LemonChiffon
        Me.PanelDownlineBalance.Controls.Add(Me.btndcancel)
        Me.PanelDownlineBalance.Controls.Add(Me.btndok)
        Me.PanelDownlineBalance.Controls.Add(Me.Label8)
        Me.PanelDownlineBalance.Controls.Add(Me.txtdmobileno)
        Me.PanelDownlineBalance.Controls.Add(Me.Label10)
        Me.PanelDownlineBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelDownlineBalance.Location = New System.Drawing.Point(340, 53)
        Me.PanelDownlineBalance.Name = "PanelDownlineBalance"
        Me.PanelDownlineBalance.Size = New System.Drawing.Size(331, 196)
        Me.PanelDownlineBalance.TabIndex = 32
        '
        'btndcancel
        '
        Me.btndcancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btndcancel.Location = New System.Drawing.Point(173, 130)
        Me.btndcancel.Name = "btndcancel"
        Me.btndcancel.Size = New System.Drawing.Size(78, 27)
        Me.btndcancel.TabIndex = 2
        Me.btndcancel.Text = "Cancel"
        Me.btndcancel.UseVisualStyleBackColor = True
        '
        'btndok
        '
        Me.btndok.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btndok.Location = New System.Drawing.Point(78, 132)
        Me.btndok.Name = "btndok"
        Me.btndok.Size = New System.Drawing.Size(78, 27)
        Me.btndok.TabIndex = 1
        Me.btndok.Text = "Ok"
        Me.btndok.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(107, 25)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(119, 20)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "Child Balance"
        '
        'txtdmobileno
        '
        Me.txtdmobileno.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdmobileno.Location = New System.Drawing.Point(132, 62)
        Me.txtdmobileno.Name = "txtdmobileno"
        Me.txtdmobileno.Size = New System.Drawing.Size(146, 24)
        Me.txtdmobileno.TabIndex = 0
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(38, 65)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(90, 18)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "Mobile No:"
        '
        'rbrecharge
        '
        Me.rbrecharge.AutoSize = True
        Me.rbrecharge.Checked = True
        Me.rbrecharge.Location = New System.Drawing.Point(370, 23)
        Me.rbrecharge.Name = "rbrecharge"
        Me.rbrecharge.Size = New System.Drawing.Size(105, 24)
        Me.rbrecharge.TabIndex = 0
        Me.rbrecharge.TabStop = True
        Me.rbrecharge.Text = "Recharge"
        Me.rbrecharge.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(2, 201)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 20)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "Amount"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(2, 129)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 20)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Company"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(2, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 20)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Mobile No"
        '
        'cmbcompany
        '
        Me.cmbcompany.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbcompany.FormattingEnabled = True
        Me.cmbcompany.Location = New System.Drawing.Point(6, 151)
        Me.cmbcompany.Name = "cmbcompany"
        Me.cmbcompany.Size = New System.Drawing.Size(611, 47)
        Me.cmbcompany.TabIndex = 4
        '
        'txtamount
        '
        Me.txtamount.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtamount.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtamount.Location = New System.Drawing.Point(6, 222)
        Me.txtamount.Name = "txtamount"
        Me.txtamount.Size = New System.Drawing.Size(399, 47)
        Me.txtamount.TabIndex = 5
        '
        'txtmobileno
        '
        Me.txtmobileno.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtmobileno.Font = New System.Drawing.Font("Microsoft Sans Serif", 39.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtmobileno.Location = New System.Drawing.Point(6, 59)
        Me.txtmobileno.Name = "txtmobileno"
        Me.txtmobileno.Size = New System.Drawing.Size(611, 67)
        Me.txtmobileno.TabIndex = 3
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.cmdsearch)
        Me.GroupBox2.Controls.Add(Me.txtsmobileno)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(199, 423)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(623, 73)
        Me.GroupBox2.TabIndex = 28
        Me.GroupBox2.TabStop = False
        '
        'txtsmobileno
        '
        Me.txtsmobileno.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtsmobileno.Location = New System.Drawing.Point(147, 16)
        Me.txtsmobileno.Name = "txtsmobileno"
        Me.txtsmobileno.Size = New System.Drawing.Size(258, 47)
        Me.txtsmobileno.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(145, 20)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Search MobileNo"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtnews)
        Me.GroupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(196, 520)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(628, 68)
        Me.GroupBox3.TabIndex = 29
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "News Updates"
        '
        'txtnews
        '
        Me.txtnews.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtnews.Location = New System.Drawing.Point(6, 26)
        Me.txtnews.Name = "txtnews"
        Me.txtnews.Size = New System.Drawing.Size(616, 26)
        Me.txtnews.TabIndex = 0
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lblbalance)
        Me.GroupBox4.Controls.Add(Me.btnBalanceEnq)
        Me.GroupBox4.Location = New System.Drawing.Point(199, 66)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(623, 72)
        Me.GroupBox4.TabIndex = 30
        Me.GroupBox4.TabStop = False
        '
        'lblbalance
        '
        Me.lblbalance.AutoSize = True
        Me.lblbalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblbalance.Location = New System.Drawing.Point(101, 25)
        Me.lblbalance.Name = "lblbalance"
        Me.lblbalance.Size = New System.Drawing.Size(97, 24)
        Me.lblbalance.TabIndex = 27
        Me.lblbalance.Text = "Balance :"
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 300000
        '
        'btnBalanceEnq
        '
        Me.btnBalanceEnq.BackColor = System.Drawing.Color.AliceBlue
        Me.btnBalanceEnq.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnBalanceEnq.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBalanceEnq.ForeColor = System.Drawing.Color.Black
        Me.btnBalanceEnq.Image = CType(resources.GetObject("btnBalanceEnq.Image"), System.Drawing.Image)
        Me.btnBalanceEnq.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBalanceEnq.Location = New System.Drawing.Point(411, 11)
        Me.btnBalanceEnq.Name = "btnBalanceEnq"
        Me.btnBalanceEnq.Size = New System.Drawing.Size(205, 55)
        Me.btnBalanceEnq.TabIndex = 9
        Me.btnBalanceEnq.Text = "Balance Enquiry"
        Me.btnBalanceEnq.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBalanceEnq.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnBalanceEnq.UseVisualStyleBackColor = False
        '
        'cmdsearch
        '
        Me.cmdsearch.BackColor = System.Drawing.Color.AliceBlue
        Me.cmdsearch.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdsearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdsearch.ForeColor = System.Drawing.Color.Black
        Me.cmdsearch.Image = My.Resources.Resources.Search
        Me.cmdsearch.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdsearch.Location = New System.Drawing.Point(411, 12)
        Me.cmdsearch.Name = "cmdsearch"
        Me.cmdsearch.Size = New System.Drawing.Size(205, 55)
        Me.cmdsearch.TabIndex = 8
        Me.cmdsearch.Text = "Search"
        Me.cmdsearch.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdsearch.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdsearch.UseVisualStyleBackColor = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.m_recharge
        Me.PictureBox4.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(215, 60)
        Me.PictureBox4.TabIndex = 27
        Me.PictureBox4.TabStop = False
        '
        'btnMobileRecharge
        '
        Me.btnMobileRecharge.BackColor = System.Drawing.Color.AliceBlue
        Me.btnMobileRecharge.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnMobileRecharge.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnMobileRecharge.ForeColor = System.Drawing.Color.Black
        Me.btnMobileRecharge.Image = My.Resources.Resources.recharge
        Me.btnMobileRecharge.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnMobileRecharge.Location = New System.Drawing.Point(411, 215)
        Me.btnMobileRecharge.Name = "btnMobileRecharge"
        Me.btnMobileRecharge.Size = New System.Drawing.Size(205, 55)
        Me.btnMobileRecharge.TabIndex = 6
        Me.btnMobileRecharge.Text = "Recharge"
        Me.btnMobileRecharge.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnMobileRecharge.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnMobileRecharge.UseVisualStyleBackColor = False
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.White
        Me.PictureBox7.Image = My.Resources.Resources.vodafon_rgh
        Me.PictureBox7.Location = New System.Drawing.Point(422, 12)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(80, 40)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox7.TabIndex = 16
        Me.PictureBox7.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.White
        Me.PictureBox6.Image = My.Resources.Resources.idea_logo
        Me.PictureBox6.Location = New System.Drawing.Point(341, 12)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(80, 40)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 15
        Me.PictureBox6.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.White
        Me.PictureBox5.Image = My.Resources.Resources.airtel_rgh
        Me.PictureBox5.Location = New System.Drawing.Point(503, 12)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(80, 40)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox5.TabIndex = 14
        Me.PictureBox5.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.White
        Me.PictureBox3.Image = My.Resources.Resources.uninor
        Me.PictureBox3.Location = New System.Drawing.Point(584, 12)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(80, 40)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 12
        Me.PictureBox3.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.Image = My.Resources.Resources.bsnl_rgh
        Me.PictureBox2.Location = New System.Drawing.Point(665, 12)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(80, 40)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 11
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Image = My.Resources.Resources.tatadocomo_rgh
        Me.PictureBox1.Location = New System.Drawing.Point(746, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(80, 40)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = False
        '
        'btnRegistration
        '
        Me.btnRegistration.BackColor = System.Drawing.Color.AliceBlue
        Me.btnRegistration.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnRegistration.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRegistration.ForeColor = System.Drawing.Color.Black
        Me.btnRegistration.Image = My.Resources.Resources.registration
        Me.btnRegistration.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRegistration.Location = New System.Drawing.Point(0, 351)
        Me.btnRegistration.Name = "btnRegistration"
        Me.btnRegistration.Size = New System.Drawing.Size(190, 50)
        Me.btnRegistration.TabIndex = 17
        Me.btnRegistration.Text = "Registration"
        Me.btnRegistration.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnRegistration.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnRegistration.UseVisualStyleBackColor = False
        '
        'btnDownlineBalance
        '
        Me.btnDownlineBalance.BackColor = System.Drawing.Color.AliceBlue
        Me.btnDownlineBalance.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnDownlineBalance.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDownlineBalance.ForeColor = System.Drawing.Color.Black
        Me.btnDownlineBalance.Image = My.Resources.Resources.DownlineBalance
        Me.btnDownlineBalance.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDownlineBalance.Location = New System.Drawing.Point(0, 301)
        Me.btnDownlineBalance.Name = "btnDownlineBalance"
        Me.btnDownlineBalance.Size = New System.Drawing.Size(190, 50)
        Me.btnDownlineBalance.TabIndex = 16
        Me.btnDownlineBalance.Text = "Downline Balance"
        Me.btnDownlineBalance.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDownlineBalance.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnDownlineBalance.UseVisualStyleBackColor = False
        '
        'btnLast25
        '
        Me.btnLast25.BackColor = System.Drawing.Color.AliceBlue
        Me.btnLast25.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnLast25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLast25.ForeColor = System.Drawing.Color.Black
        Me.btnLast25.Image = My.Resources.Resources.last25transaction
        Me.btnLast25.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLast25.Location = New System.Drawing.Point(0, 1)
        Me.btnLast25.Name = "btnLast25"
        Me.btnLast25.Size = New System.Drawing.Size(190, 50)
        Me.btnLast25.TabIndex = 10
        Me.btnLast25.Text = "Last 25 Trans"
        Me.btnLast25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLast25.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLast25.UseVisualStyleBackColor = False
        '
        'btnLogout
        '
        Me.btnLogout.BackColor = System.Drawing.Color.AliceBlue
        Me.btnLogout.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnLogout.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLogout.ForeColor = System.Drawing.Color.Black
        Me.btnLogout.Image = My.Resources.Resources.Logout
        Me.btnLogout.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLogout.Location = New System.Drawing.Point(0, 401)
        Me.btnLogout.Name = "btnLogout"
        Me.btnLogout.Size = New System.Drawing.Size(190, 50)
        Me.btnLogout.TabIndex = 18
        Me.btnLogout.Text = "Logout"
        Me.btnLogout.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLogout.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnLogout.UseVisualStyleBackColor = False
        '
        'btnViewPayment
        '
        Me.btnViewPayment.BackColor = System.Drawing.Color.AliceBlue
        Me.btnViewPayment.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnViewPayment.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewPayment.ForeColor = System.Drawing.Color.Black
        Me.btnViewPayment.Image = My.Resources.Resources.viewpayment
        Me.btnViewPayment.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnViewPayment.Location = New System.Drawing.Point(0, 151)
        Me.btnViewPayment.Name = "btnViewPayment"
        Me.btnViewPayment.Size = New System.Drawing.Size(190, 50)
        Me.btnViewPayment.TabIndex = 13
        Me.btnViewPayment.Text = "View Payment"
        Me.btnViewPayment.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnViewPayment.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnViewPayment.UseVisualStyleBackColor = False
        '
        'btnCreditList
        '
        Me.btnCreditList.BackColor = System.Drawing.Color.AliceBlue
        Me.btnCreditList.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnCreditList.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCreditList.ForeColor = System.Drawing.Color.Black
        Me.btnCreditList.Image = My.Resources.Resources.creditlist
        Me.btnCreditList.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCreditList.Location = New System.Drawing.Point(0, 101)
        Me.btnCreditList.Name = "btnCreditList"
        Me.btnCreditList.Size = New System.Drawing.Size(190, 50)
        Me.btnCreditList.TabIndex = 12
        Me.btnCreditList.Text = "Credit List"
        Me.btnCreditList.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCreditList.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnCreditList.UseVisualStyleBackColor = False
        '
        'btnDebitList
        '
        Me.btnDebitList.BackColor = System.Drawing.Color.AliceBlue
        Me.btnDebitList.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnDebitList.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDebitList.ForeColor = System.Drawing.Color.Black
        Me.btnDebitList.Image = My.Resources.Resources.debitlist
        Me.btnDebitList.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDebitList.Location = New System.Drawing.Point(0, 51)
        Me.btnDebitList.Name = "btnDebitList"
        Me.btnDebitList.Size = New System.Drawing.Size(190, 50)
        Me.btnDebitList.TabIndex = 11
        Me.btnDebitList.Text = "Debit List"
        Me.btnDebitList.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnDebitList.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnDebitList.UseVisualStyleBackColor = False
        '
        'btnPaymentTransfer
        '
        Me.btnPaymentTransfer.BackColor = System.Drawing.Color.AliceBlue
        Me.btnPaymentTransfer.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnPaymentTransfer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPaymentTransfer.ForeColor = System.Drawing.Color.Black
        Me.btnPaymentTransfer.Image = My.Resources.Resources.paymenttransfer
        Me.btnPaymentTransfer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPaymentTransfer.Location = New System.Drawing.Point(0, 201)
        Me.btnPaymentTransfer.Name = "btnPaymentTransfer"
        Me.btnPaymentTransfer.Size = New System.Drawing.Size(190, 50)
        Me.btnPaymentTransfer.TabIndex = 14
        Me.btnPaymentTransfer.Text = "Payment Transfer"
        Me.btnPaymentTransfer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPaymentTransfer.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPaymentTransfer.UseVisualStyleBackColor = False
        '
        'btnPaymentRevert
        '
        Me.btnPaymentRevert.BackColor = System.Drawing.Color.AliceBlue
        Me.btnPaymentRevert.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnPaymentRevert.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPaymentRevert.ForeColor = System.Drawing.Color.Black
        Me.btnPaymentRevert.Image = My.Resources.Resources.paymentrevart1
        Me.btnPaymentRevert.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPaymentRevert.Location = New System.Drawing.Point(0, 251)
        Me.btnPaymentRevert.Name = "btnPaymentRevert"
        Me.btnPaymentRevert.Size = New System.Drawing.Size(190, 50)
        Me.btnPaymentRevert.TabIndex = 15
        Me.btnPaymentRevert.Text = "Payment Revert"
        Me.btnPaymentRevert.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPaymentRevert.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.btnPaymentRevert.UseVisualStyleBackColor = False
        '
        'MDIParent1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSkyBlue
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(827, 591)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "MDIParent1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GalroNia System"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.PanelUser.ResumeLayout(False)
        Me.PanelUser.PerformLayout()
        Me.PanelPayment.ResumeLayout(False)
        Me.PanelPayment.PerformLayout()
        Me.PanelDownlineBalance.ResumeLayout(False)
        Me.PanelDownlineBalance.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents ToolStripStatusBalance As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnMobileRecharge As System.Windows.Forms.Button
    Friend WithEvents btnPaymentTransfer As System.Windows.Forms.Button
    Friend WithEvents btnPaymentRevert As System.Windows.Forms.Button
    Friend WithEvents btnLogout As System.Windows.Forms.Button
    Friend WithEvents btnViewPayment As System.Windows.Forms.Button
    Friend WithEvents btnCreditList As System.Windows.Forms.Button
    Friend WithEvents btnDebitList As System.Windows.Forms.Button
    Friend WithEvents btnBalanceEnq As System.Windows.Forms.Button
    Friend WithEvents btnLast25 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtamount As System.Windows.Forms.TextBox
    Friend WithEvents txtmobileno As System.Windows.Forms.TextBox
    Friend WithEvents cmbcompany As System.Windows.Forms.ComboBox
    Friend WithEvents rbdth As System.Windows.Forms.RadioButton
    Friend WithEvents rbstv As System.Windows.Forms.RadioButton
    Friend WithEvents rbrecharge As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdsearch As System.Windows.Forms.Button
    Friend WithEvents txtsmobileno As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents txtnews As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lblbalance As System.Windows.Forms.Label
    Friend WithEvents btnRegistration As System.Windows.Forms.Button
    Friend WithEvents btnDownlineBalance As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblinfo As System.Windows.Forms.Label
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents PanelPayment As System.Windows.Forms.Panel
    Friend WithEvents btnpok As System.Windows.Forms.Button
    Friend WithEvents lblptitle As System.Windows.Forms.Label
    Friend WithEvents txtpamount As System.Windows.Forms.TextBox
    Friend WithEvents txtpmobileno As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents btnpcancel As System.Windows.Forms.Button
    Friend WithEvents PanelDownlineBalance As System.Windows.Forms.Panel
    Friend WithEvents btndcancel As System.Windows.Forms.Button
    Friend WithEvents btndok As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtdmobileno As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PanelUser As System.Windows.Forms.Panel
    Friend WithEvents btnucancel As System.Windows.Forms.Button
    Friend WithEvents btnuok As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtuusername As System.Windows.Forms.TextBox
    Friend WithEvents txtumobileno As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button

End Class
