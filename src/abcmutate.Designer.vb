<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class abcmutate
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
        Me.lnklblfothlp = New System.Windows.Forms.LinkLabel()
        Me.pnlhad = New System.Windows.Forms.Panel()
        Me.lblhadtit = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.lnklblfotcnt = New System.Windows.Forms.LinkLabel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.lnklblfotsub = New System.Windows.Forms.LinkLabel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.lnklblfothom = New System.Windows.Forms.LinkLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lnklblfottem = New System.Windows.Forms.LinkLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.lnklblhome = New System.Windows.Forms.LinkLabel()
        Me.tlpfooter = New System.Windows.Forms.TableLayoutPanel()
        Me.lnklblfotsmy = New System.Windows.Forms.LinkLabel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.lnklblraghav = New System.Windows.Forms.LinkLabel()
        Me.lnklblimtech = New System.Windows.Forms.LinkLabel()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.pnlmain = New System.Windows.Forms.Panel()
        Me.pnlsubmit = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.wbcontact = New System.Windows.Forms.WebBrowser()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.lblcontact = New System.Windows.Forms.Label()
        Me.lnklblsubmit = New System.Windows.Forms.LinkLabel()
        Me.lnklblbic = New System.Windows.Forms.LinkLabel()
        Me.lnklblcrdd = New System.Windows.Forms.LinkLabel()
        Me.lnklblsmt = New System.Windows.Forms.LinkLabel()
        Me.lnklblcontact = New System.Windows.Forms.LinkLabel()
        Me.tlpcontact = New System.Windows.Forms.TableLayoutPanel()
        Me.wbtit = New System.Windows.Forms.WebBrowser()
        Me.gbintlnk = New System.Windows.Forms.GroupBox()
        Me.lnklblteam = New System.Windows.Forms.LinkLabel()
        Me.lnklblhelp = New System.Windows.Forms.LinkLabel()
        Me.gbextlnk = New System.Windows.Forms.GroupBox()
        Me.pnlfot = New System.Windows.Forms.Panel()
        Me.SaveFileDialog2 = New System.Windows.Forms.SaveFileDialog()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.pnlhad.SuspendLayout()
        Me.tlpfooter.SuspendLayout()
        Me.pnlmain.SuspendLayout()
        Me.pnlsubmit.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tlpcontact.SuspendLayout()
        Me.gbintlnk.SuspendLayout()
        Me.gbextlnk.SuspendLayout()
        Me.pnlfot.SuspendLayout()
        Me.SuspendLayout()
        '
        'lnklblfothlp
        '
        Me.lnklblfothlp.AutoSize = True
        Me.lnklblfothlp.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblfothlp.Location = New System.Drawing.Point(338, 0)
        Me.lnklblfothlp.Name = "lnklblfothlp"
        Me.lnklblfothlp.Size = New System.Drawing.Size(36, 16)
        Me.lnklblfothlp.TabIndex = 6
        Me.lnklblfothlp.TabStop = True
        Me.lnklblfothlp.Text = "Help"
        '
        'pnlhad
        '
        Me.pnlhad.BackgroundImage = My.Resources.Resources.header3
        Me.pnlhad.Controls.Add(Me.lblhadtit)
        Me.pnlhad.Location = New System.Drawing.Point(12, 12)
        Me.pnlhad.Name = "pnlhad"
        Me.pnlhad.Size = New System.Drawing.Size(915, 100)
        Me.pnlhad.TabIndex = 32
        '
        'lblhadtit
        '
        Me.lblhadtit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lblhadtit.AutoSize = True
        Me.lblhadtit.Font = New System.Drawing.Font("Times New Roman", 22.6!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblhadtit.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblhadtit.Image = My.Resources.Resources.header41
        Me.lblhadtit.Location = New System.Drawing.Point(377, 20)
        Me.lblhadtit.Name = "lblhadtit"
        Me.lblhadtit.Size = New System.Drawing.Size(169, 36)
        Me.lblhadtit.TabIndex = 0
        Me.lblhadtit.Text = "ABCmutate"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(211, 251)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(229, 20)
        Me.TextBox3.TabIndex = 64
        '
        'lnklblfotcnt
        '
        Me.lnklblfotcnt.AutoSize = True
        Me.lnklblfotcnt.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblfotcnt.Location = New System.Drawing.Point(55, 0)
        Me.lnklblfotcnt.Name = "lnklblfotcnt"
        Me.lnklblfotcnt.Size = New System.Drawing.Size(57, 16)
        Me.lnklblfotcnt.TabIndex = 4
        Me.lnklblfotcnt.TabStop = True
        Me.lnklblfotcnt.Text = "Contact"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(445, 3)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 63
        Me.Button3.Text = "Take file"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'lnklblfotsub
        '
        Me.lnklblfotsub.AutoSize = True
        Me.lnklblfotsub.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblfotsub.Location = New System.Drawing.Point(119, 0)
        Me.lnklblfotsub.Name = "lnklblfotsub"
        Me.lnklblfotsub.Size = New System.Drawing.Size(51, 16)
        Me.lnklblfotsub.TabIndex = 2
        Me.lnklblfotsub.TabStop = True
        Me.lnklblfotsub.Text = "Submit"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(446, 249)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 65
        Me.Button4.Text = "Reads"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'lnklblfothom
        '
        Me.lnklblfothom.AutoSize = True
        Me.lnklblfothom.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblfothom.Location = New System.Drawing.Point(3, 0)
        Me.lnklblfothom.Name = "lnklblfothom"
        Me.lnklblfothom.Size = New System.Drawing.Size(44, 16)
        Me.lnklblfothom.TabIndex = 1
        Me.lnklblfothom.TabStop = True
        Me.lnklblfothom.Text = "Home"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(147, 249)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 13)
        Me.Label2.TabIndex = 66
        Me.Label2.Text = "Output file" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'lnklblfottem
        '
        Me.lnklblfottem.AutoSize = True
        Me.lnklblfottem.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblfottem.Location = New System.Drawing.Point(178, 0)
        Me.lnklblfottem.Name = "lnklblfottem"
        Me.lnklblfottem.Size = New System.Drawing.Size(44, 16)
        Me.lnklblfottem.TabIndex = 5
        Me.lnklblfottem.TabStop = True
        Me.lnklblfottem.Text = "Team"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(243, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(91, 13)
        Me.Label1.TabIndex = 62
        Me.Label1.Text = "Mutation value(%)"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(340, 52)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(111, 20)
        Me.TextBox2.TabIndex = 61
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(210, 6)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(229, 20)
        Me.TextBox1.TabIndex = 60
        '
        'lnklblhome
        '
        Me.lnklblhome.AutoSize = True
        Me.lnklblhome.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblhome.Location = New System.Drawing.Point(30, 32)
        Me.lnklblhome.Name = "lnklblhome"
        Me.lnklblhome.Size = New System.Drawing.Size(120, 16)
        Me.lnklblhome.TabIndex = 0
        Me.lnklblhome.TabStop = True
        Me.lnklblhome.Text = "About ABCmutate"
        '
        'tlpfooter
        '
        Me.tlpfooter.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.tlpfooter.BackColor = System.Drawing.Color.FromArgb(CType(CType(181, Byte), Integer), CType(CType(203, Byte), Integer), CType(CType(227, Byte), Integer))
        Me.tlpfooter.ColumnCount = 6
        Me.tlpfooter.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.36761!))
        Me.tlpfooter.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.45244!))
        Me.tlpfooter.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 15.1671!))
        Me.tlpfooter.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 13.36761!))
        Me.tlpfooter.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 27.50643!))
        Me.tlpfooter.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 14.13882!))
        Me.tlpfooter.Controls.Add(Me.lnklblfothlp, 5, 0)
        Me.tlpfooter.Controls.Add(Me.lnklblfotcnt, 1, 0)
        Me.tlpfooter.Controls.Add(Me.lnklblfotsub, 2, 0)
        Me.tlpfooter.Controls.Add(Me.lnklblfothom, 0, 0)
        Me.tlpfooter.Controls.Add(Me.lnklblfottem, 3, 0)
        Me.tlpfooter.Controls.Add(Me.lnklblfotsmy, 4, 0)
        Me.tlpfooter.Location = New System.Drawing.Point(215, 13)
        Me.tlpfooter.Name = "tlpfooter"
        Me.tlpfooter.RowCount = 1
        Me.tlpfooter.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpfooter.Size = New System.Drawing.Size(393, 34)
        Me.tlpfooter.TabIndex = 0
        '
        'lnklblfotsmy
        '
        Me.lnklblfotsmy.AutoSize = True
        Me.lnklblfotsmy.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblfotsmy.Location = New System.Drawing.Point(230, 0)
        Me.lnklblfotsmy.Name = "lnklblfotsmy"
        Me.lnklblfotsmy.Size = New System.Drawing.Size(98, 16)
        Me.lnklblfotsmy.TabIndex = 6
        Me.lnklblfotsmy.TabStop = True
        Me.lnklblfotsmy.Text = "Supplimentary"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(447, 220)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 59
        Me.Button2.Text = "Genome"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'lnklblraghav
        '
        Me.lnklblraghav.AutoSize = True
        Me.lnklblraghav.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblraghav.Location = New System.Drawing.Point(25, 28)
        Me.lnklblraghav.Name = "lnklblraghav"
        Me.lnklblraghav.Size = New System.Drawing.Size(65, 16)
        Me.lnklblraghav.TabIndex = 0
        Me.lnklblraghav.TabStop = True
        Me.lnklblraghav.Text = "Raghava"
        '
        'lnklblimtech
        '
        Me.lnklblimtech.AutoSize = True
        Me.lnklblimtech.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblimtech.Location = New System.Drawing.Point(25, 124)
        Me.lnklblimtech.Name = "lnklblimtech"
        Me.lnklblimtech.Size = New System.Drawing.Size(59, 16)
        Me.lnklblimtech.TabIndex = 4
        Me.lnklblimtech.TabStop = True
        Me.lnklblimtech.Text = "LORVALIX"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'pnlmain
        '
        Me.pnlmain.Controls.Add(Me.pnlsubmit)
        Me.pnlmain.Controls.Add(Me.wbcontact)
        Me.pnlmain.Location = New System.Drawing.Point(3, 32)
        Me.pnlmain.Name = "pnlmain"
        Me.pnlmain.Size = New System.Drawing.Size(725, 337)
        Me.pnlmain.TabIndex = 32
        '
        'pnlsubmit
        '
        Me.pnlsubmit.Controls.Add(Me.Label8)
        Me.pnlsubmit.Controls.Add(Me.Label7)
        Me.pnlsubmit.Controls.Add(Me.Label6)
        Me.pnlsubmit.Controls.Add(Me.Label4)
        Me.pnlsubmit.Controls.Add(Me.RadioButton6)
        Me.pnlsubmit.Controls.Add(Me.Button1)
        Me.pnlsubmit.Controls.Add(Me.RadioButton5)
        Me.pnlsubmit.Controls.Add(Me.GroupBox2)
        Me.pnlsubmit.Controls.Add(Me.GroupBox1)
        Me.pnlsubmit.Controls.Add(Me.Label2)
        Me.pnlsubmit.Controls.Add(Me.Button4)
        Me.pnlsubmit.Controls.Add(Me.TextBox3)
        Me.pnlsubmit.Controls.Add(Me.Button3)
        Me.pnlsubmit.Controls.Add(Me.Label1)
        Me.pnlsubmit.Controls.Add(Me.TextBox2)
        Me.pnlsubmit.Controls.Add(Me.TextBox1)
        Me.pnlsubmit.Controls.Add(Me.Button2)
        Me.pnlsubmit.Controls.Add(Me.Label5)
        Me.pnlsubmit.Controls.Add(Me.TextBox6)
        Me.pnlsubmit.Controls.Add(Me.Label9)
        Me.pnlsubmit.Controls.Add(Me.TextBox9)
        Me.pnlsubmit.Controls.Add(Me.TextBox8)
        Me.pnlsubmit.Controls.Add(Me.TextBox7)
        Me.pnlsubmit.Location = New System.Drawing.Point(20, 56)
        Me.pnlsubmit.Name = "pnlsubmit"
        Me.pnlsubmit.Size = New System.Drawing.Size(667, 284)
        Me.pnlsubmit.TabIndex = 22
        Me.pnlsubmit.Visible = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(527, 200)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(65, 13)
        Me.Label8.TabIndex = 74
        Me.Label8.Text = "Read length"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(528, 168)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 13)
        Me.Label7.TabIndex = 73
        Me.Label7.Text = "Insert length"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(528, 143)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 13)
        Me.Label6.TabIndex = 72
        Me.Label6.Text = "Coverage"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(208, 36)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(165, 13)
        Me.Label4.TabIndex = 71
        Me.Label4.Text = "You want to mutate this genome?"
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(467, 34)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(39, 17)
        Me.RadioButton6.TabIndex = 70
        Me.RadioButton6.TabStop = True
        Me.RadioButton6.Text = "No"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(298, 274)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 56
        Me.Button1.Text = "Run"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(397, 32)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(43, 17)
        Me.RadioButton5.TabIndex = 69
        Me.RadioButton5.TabStop = True
        Me.RadioButton5.Text = "Yes"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton3)
        Me.GroupBox2.Controls.Add(Me.RadioButton4)
        Me.GroupBox2.Location = New System.Drawing.Point(211, 131)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(200, 83)
        Me.GroupBox2.TabIndex = 68
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Read type"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(38, 19)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(104, 17)
        Me.RadioButton3.TabIndex = 44
        Me.RadioButton3.Text = "Single end reads"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(38, 57)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(105, 17)
        Me.RadioButton4.TabIndex = 45
        Me.RadioButton4.Text = "Paired end reads"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Location = New System.Drawing.Point(321, 75)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(200, 50)
        Me.GroupBox1.TabIndex = 67
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Reads"
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(38, 19)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(43, 17)
        Me.RadioButton1.TabIndex = 30
        Me.RadioButton1.Text = "Yes"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(128, 19)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(39, 17)
        Me.RadioButton2.TabIndex = 31
        Me.RadioButton2.Text = "No"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(147, 223)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 13)
        Me.Label5.TabIndex = 58
        Me.Label5.Text = "Output file" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(211, 220)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(229, 20)
        Me.TextBox6.TabIndex = 57
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(208, 98)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(96, 13)
        Me.Label9.TabIndex = 55
        Me.Label9.Text = "You want reads ??"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(422, 194)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(100, 20)
        Me.TextBox9.TabIndex = 54
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(422, 168)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(100, 20)
        Me.TextBox8.TabIndex = 53
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(422, 140)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(100, 20)
        Me.TextBox7.TabIndex = 52
        '
        'wbcontact
        '
        Me.wbcontact.Location = New System.Drawing.Point(3, 6)
        Me.wbcontact.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbcontact.Name = "wbcontact"
        Me.wbcontact.ScrollBarsEnabled = False
        Me.wbcontact.Size = New System.Drawing.Size(725, 44)
        Me.wbcontact.TabIndex = 1
        '
        'SaveFileDialog1
        '
        '
        'lblcontact
        '
        Me.lblcontact.BackColor = System.Drawing.Color.Orange
        Me.lblcontact.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblcontact.Font = New System.Drawing.Font("Times New Roman", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcontact.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.lblcontact.Location = New System.Drawing.Point(3, 0)
        Me.lblcontact.Name = "lblcontact"
        Me.lblcontact.Size = New System.Drawing.Size(725, 29)
        Me.lblcontact.TabIndex = 0
        Me.lblcontact.Text = "About this software"
        Me.lblcontact.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lnklblsubmit
        '
        Me.lnklblsubmit.AutoSize = True
        Me.lnklblsubmit.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblsubmit.Location = New System.Drawing.Point(25, 63)
        Me.lnklblsubmit.Name = "lnklblsubmit"
        Me.lnklblsubmit.Size = New System.Drawing.Size(51, 16)
        Me.lnklblsubmit.TabIndex = 1
        Me.lnklblsubmit.TabStop = True
        Me.lnklblsubmit.Text = "Submit"
        '
        'lnklblbic
        '
        Me.lnklblbic.AutoSize = True
        Me.lnklblbic.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblbic.Location = New System.Drawing.Point(25, 63)
        Me.lnklblbic.Name = "lnklblbic"
        Me.lnklblbic.Size = New System.Drawing.Size(30, 16)
        Me.lnklblbic.TabIndex = 1
        Me.lnklblbic.TabStop = True
        Me.lnklblbic.Text = "BIC"
        '
        'lnklblcrdd
        '
        Me.lnklblcrdd.AutoSize = True
        Me.lnklblcrdd.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblcrdd.Location = New System.Drawing.Point(25, 94)
        Me.lnklblcrdd.Name = "lnklblcrdd"
        Me.lnklblcrdd.Size = New System.Drawing.Size(48, 16)
        Me.lnklblcrdd.TabIndex = 3
        Me.lnklblcrdd.TabStop = True
        Me.lnklblcrdd.Text = "DRATEVAN"
        '
        'lnklblsmt
        '
        Me.lnklblsmt.AutoSize = True
        Me.lnklblsmt.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblsmt.Location = New System.Drawing.Point(25, 158)
        Me.lnklblsmt.Name = "lnklblsmt"
        Me.lnklblsmt.Size = New System.Drawing.Size(98, 16)
        Me.lnklblsmt.TabIndex = 2
        Me.lnklblsmt.TabStop = True
        Me.lnklblsmt.Text = "Supplimentary"
        '
        'lnklblcontact
        '
        Me.lnklblcontact.AutoSize = True
        Me.lnklblcontact.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblcontact.Location = New System.Drawing.Point(25, 94)
        Me.lnklblcontact.Name = "lnklblcontact"
        Me.lnklblcontact.Size = New System.Drawing.Size(57, 16)
        Me.lnklblcontact.TabIndex = 3
        Me.lnklblcontact.TabStop = True
        Me.lnklblcontact.Text = "Contact"
        '
        'tlpcontact
        '
        Me.tlpcontact.ColumnCount = 1
        Me.tlpcontact.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpcontact.Controls.Add(Me.pnlmain, 0, 1)
        Me.tlpcontact.Controls.Add(Me.lblcontact, 0, 0)
        Me.tlpcontact.Location = New System.Drawing.Point(273, 286)
        Me.tlpcontact.Name = "tlpcontact"
        Me.tlpcontact.RowCount = 2
        Me.tlpcontact.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.0!))
        Me.tlpcontact.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 92.0!))
        Me.tlpcontact.Size = New System.Drawing.Size(731, 372)
        Me.tlpcontact.TabIndex = 37
        '
        'wbtit
        '
        Me.wbtit.Location = New System.Drawing.Point(274, 244)
        Me.wbtit.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbtit.Name = "wbtit"
        Me.wbtit.ScrollBarsEnabled = False
        Me.wbtit.Size = New System.Drawing.Size(730, 36)
        Me.wbtit.TabIndex = 36
        '
        'gbintlnk
        '
        Me.gbintlnk.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.gbintlnk.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.gbintlnk.Controls.Add(Me.lnklblhome)
        Me.gbintlnk.Controls.Add(Me.lnklblsubmit)
        Me.gbintlnk.Controls.Add(Me.lnklblcontact)
        Me.gbintlnk.Controls.Add(Me.lnklblteam)
        Me.gbintlnk.Controls.Add(Me.lnklblsmt)
        Me.gbintlnk.Controls.Add(Me.lnklblhelp)
        Me.gbintlnk.Controls.Add(Me.LinkLabel1)
        Me.gbintlnk.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbintlnk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.gbintlnk.Location = New System.Drawing.Point(24, 171)
        Me.gbintlnk.Name = "gbintlnk"
        Me.gbintlnk.Size = New System.Drawing.Size(134, 275)
        Me.gbintlnk.TabIndex = 34
        Me.gbintlnk.TabStop = False
        Me.gbintlnk.Text = " Internal Link  "
        '
        'lnklblteam
        '
        Me.lnklblteam.AutoSize = True
        Me.lnklblteam.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblteam.Location = New System.Drawing.Point(25, 124)
        Me.lnklblteam.Name = "lnklblteam"
        Me.lnklblteam.Size = New System.Drawing.Size(44, 16)
        Me.lnklblteam.TabIndex = 4
        Me.lnklblteam.TabStop = True
        Me.lnklblteam.Text = "Team"
        '
        'lnklblhelp
        '
        Me.lnklblhelp.AutoSize = True
        Me.lnklblhelp.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblhelp.Location = New System.Drawing.Point(25, 191)
        Me.lnklblhelp.Name = "lnklblhelp"
        Me.lnklblhelp.Size = New System.Drawing.Size(36, 16)
        Me.lnklblhelp.TabIndex = 5
        Me.lnklblhelp.TabStop = True
        Me.lnklblhelp.Text = "Help"
        '
        'gbextlnk
        '
        Me.gbextlnk.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.gbextlnk.Controls.Add(Me.lnklblraghav)
        Me.gbextlnk.Controls.Add(Me.lnklblbic)
        Me.gbextlnk.Controls.Add(Me.lnklblcrdd)
        Me.gbextlnk.Controls.Add(Me.lnklblimtech)
        Me.gbextlnk.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbextlnk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.gbextlnk.Location = New System.Drawing.Point(123, 484)
        Me.gbextlnk.Name = "gbextlnk"
        Me.gbextlnk.Size = New System.Drawing.Size(134, 156)
        Me.gbextlnk.TabIndex = 35
        Me.gbextlnk.TabStop = False
        Me.gbextlnk.Text = "  External Link  "
        '
        'pnlfot
        '
        Me.pnlfot.BackgroundImage = My.Resources.Resources.header41
        Me.pnlfot.Controls.Add(Me.tlpfooter)
        Me.pnlfot.ForeColor = System.Drawing.Color.White
        Me.pnlfot.Location = New System.Drawing.Point(115, 664)
        Me.pnlfot.Name = "pnlfot"
        Me.pnlfot.Size = New System.Drawing.Size(915, 68)
        Me.pnlfot.TabIndex = 33
        '
        'SaveFileDialog2
        '
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(25, 223)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(130, 16)
        Me.LinkLabel1.TabIndex = 6
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "GenomeABC Home"
        '
        'abcmutate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1145, 858)
        Me.Controls.Add(Me.pnlhad)
        Me.Controls.Add(Me.tlpcontact)
        Me.Controls.Add(Me.wbtit)
        Me.Controls.Add(Me.gbintlnk)
        Me.Controls.Add(Me.gbextlnk)
        Me.Controls.Add(Me.pnlfot)
        Me.Name = "abcmutate"
        Me.Text = "abcmutate"
        Me.pnlhad.ResumeLayout(False)
        Me.pnlhad.PerformLayout()
        Me.tlpfooter.ResumeLayout(False)
        Me.tlpfooter.PerformLayout()
        Me.pnlmain.ResumeLayout(False)
        Me.pnlsubmit.ResumeLayout(False)
        Me.pnlsubmit.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tlpcontact.ResumeLayout(False)
        Me.gbintlnk.ResumeLayout(False)
        Me.gbintlnk.PerformLayout()
        Me.gbextlnk.ResumeLayout(False)
        Me.gbextlnk.PerformLayout()
        Me.pnlfot.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lnklblfothlp As System.Windows.Forms.LinkLabel
    Friend WithEvents pnlhad As System.Windows.Forms.Panel
    Friend WithEvents lblhadtit As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents lnklblfotcnt As System.Windows.Forms.LinkLabel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents lnklblfotsub As System.Windows.Forms.LinkLabel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents lnklblfothom As System.Windows.Forms.LinkLabel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lnklblfottem As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents lnklblhome As System.Windows.Forms.LinkLabel
    Friend WithEvents tlpfooter As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lnklblfotsmy As System.Windows.Forms.LinkLabel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents lnklblraghav As System.Windows.Forms.LinkLabel
    Friend WithEvents lnklblimtech As System.Windows.Forms.LinkLabel
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents pnlmain As System.Windows.Forms.Panel
    Friend WithEvents pnlsubmit As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents wbcontact As System.Windows.Forms.WebBrowser
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents lblcontact As System.Windows.Forms.Label
    Friend WithEvents lnklblsubmit As System.Windows.Forms.LinkLabel
    Friend WithEvents lnklblbic As System.Windows.Forms.LinkLabel
    Friend WithEvents lnklblcrdd As System.Windows.Forms.LinkLabel
    Friend WithEvents lnklblsmt As System.Windows.Forms.LinkLabel
    Friend WithEvents lnklblcontact As System.Windows.Forms.LinkLabel
    Friend WithEvents tlpcontact As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents wbtit As System.Windows.Forms.WebBrowser
    Friend WithEvents gbintlnk As System.Windows.Forms.GroupBox
    Friend WithEvents lnklblteam As System.Windows.Forms.LinkLabel
    Friend WithEvents lnklblhelp As System.Windows.Forms.LinkLabel
    Friend WithEvents gbextlnk As System.Windows.Forms.GroupBox
    Friend WithEvents pnlfot As System.Windows.Forms.Panel
    Friend WithEvents SaveFileDialog2 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
End Class
