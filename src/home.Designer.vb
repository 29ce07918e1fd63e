<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class home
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
        Me.gbextlnk = New System.Windows.Forms.GroupBox()
        Me.lnklblraghav = New System.Windows.Forms.LinkLabel()
        Me.lnklblbic = New System.Windows.Forms.LinkLabel()
        Me.lnklblcrdd = New System.Windows.Forms.LinkLabel()
        Me.lnklblimtech = New System.Windows.Forms.LinkLabel()
        Me.pnlhad = New System.Windows.Forms.Panel()
        Me.lblhadtit = New System.Windows.Forms.Label()
        Me.gbintlnk = New System.Windows.Forms.GroupBox()
        Me.lnklblhome = New System.Windows.Forms.LinkLabel()
        Me.lnklblsubmit = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.lnklblcontact = New System.Windows.Forms.LinkLabel()
        Me.lnklblteam = New System.Windows.Forms.LinkLabel()
        Me.lnklblsmt = New System.Windows.Forms.LinkLabel()
        Me.lnklblhelp = New System.Windows.Forms.LinkLabel()
        Me.lnklblfotsmy = New System.Windows.Forms.LinkLabel()
        Me.lnklblfothlp = New System.Windows.Forms.LinkLabel()
        Me.lnklblfotcnt = New System.Windows.Forms.LinkLabel()
        Me.lnklblfotsub = New System.Windows.Forms.LinkLabel()
        Me.lnklblfothom = New System.Windows.Forms.LinkLabel()
        Me.lnklblfottem = New System.Windows.Forms.LinkLabel()
        Me.wbtit = New System.Windows.Forms.WebBrowser()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.tlpcontact = New System.Windows.Forms.TableLayoutPanel()
        Me.pnlmain = New System.Windows.Forms.Panel()
        Me.wbcontact = New System.Windows.Forms.WebBrowser()
        Me.lblcontact = New System.Windows.Forms.Label()
        Me.tlpfooter = New System.Windows.Forms.TableLayoutPanel()
        Me.pnlfot = New System.Windows.Forms.Panel()
        Me.SaveFileDialog2 = New System.Windows.Forms.SaveFileDialog()
        Me.gbextlnk.SuspendLayout()
        Me.pnlhad.SuspendLayout()
        Me.gbintlnk.SuspendLayout()
        Me.tlpcontact.SuspendLayout()
        Me.pnlmain.SuspendLayout()
        Me.tlpfooter.SuspendLayout()
        Me.pnlfot.SuspendLayout()
        Me.SuspendLayout()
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
        Me.gbextlnk.Location = New System.Drawing.Point(1, 509)
        Me.gbextlnk.Name = "gbextlnk"
        Me.gbextlnk.Size = New System.Drawing.Size(134, 156)
        Me.gbextlnk.TabIndex = 35
        Me.gbextlnk.TabStop = False
        Me.gbextlnk.Text = "  External Link  "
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
        Me.lnklblraghav.Text = "Lorretix"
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
        'pnlhad
        '
        Me.pnlhad.BackgroundImage = Global.GenomeABC.My.Resources.Resources.header3
        Me.pnlhad.Controls.Add(Me.lblhadtit)
        Me.pnlhad.Location = New System.Drawing.Point(12, 3)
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
        Me.lblhadtit.Image = Global.GenomeABC.My.Resources.Resources.header41
        Me.lblhadtit.Location = New System.Drawing.Point(377, 20)
        Me.lblhadtit.Name = "lblhadtit"
        Me.lblhadtit.Size = New System.Drawing.Size(187, 36)
        Me.lblhadtit.TabIndex = 0
        Me.lblhadtit.Text = "GenomeABC"
        '
        'gbintlnk
        '
        Me.gbintlnk.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.gbintlnk.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.gbintlnk.Controls.Add(Me.lnklblhome)
        Me.gbintlnk.Controls.Add(Me.lnklblsubmit)
        Me.gbintlnk.Controls.Add(Me.LinkLabel2)
        Me.gbintlnk.Controls.Add(Me.LinkLabel1)
        Me.gbintlnk.Controls.Add(Me.lnklblcontact)
        Me.gbintlnk.Controls.Add(Me.lnklblteam)
        Me.gbintlnk.Controls.Add(Me.lnklblsmt)
        Me.gbintlnk.Controls.Add(Me.lnklblhelp)
        Me.gbintlnk.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gbintlnk.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.gbintlnk.Location = New System.Drawing.Point(12, 122)
        Me.gbintlnk.Name = "gbintlnk"
        Me.gbintlnk.Size = New System.Drawing.Size(134, 359)
        Me.gbintlnk.TabIndex = 34
        Me.gbintlnk.TabStop = False
        Me.gbintlnk.Text = " Internal Link  "
        '
        'lnklblhome
        '
        Me.lnklblhome.AutoSize = True
        Me.lnklblhome.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblhome.Location = New System.Drawing.Point(30, 32)
        Me.lnklblhome.Name = "lnklblhome"
        Me.lnklblhome.Size = New System.Drawing.Size(44, 16)
        Me.lnklblhome.TabIndex = 0
        Me.lnklblhome.TabStop = True
        Me.lnklblhome.Text = "Home"
        '
        'lnklblsubmit
        '
        Me.lnklblsubmit.AutoSize = True
        Me.lnklblsubmit.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblsubmit.Location = New System.Drawing.Point(25, 63)
        Me.lnklblsubmit.Name = "lnklblsubmit"
        Me.lnklblsubmit.Size = New System.Drawing.Size(62, 16)
        Me.lnklblsubmit.TabIndex = 1
        Me.lnklblsubmit.TabStop = True
        Me.lnklblsubmit.Text = "ABCeval"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel2.Location = New System.Drawing.Point(17, 99)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(67, 16)
        Me.LinkLabel2.TabIndex = 7
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "ABChypo"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(20, 141)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(79, 16)
        Me.LinkLabel1.TabIndex = 6
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "ABCmutate"
        '
        'lnklblcontact
        '
        Me.lnklblcontact.AutoSize = True
        Me.lnklblcontact.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblcontact.Location = New System.Drawing.Point(25, 199)
        Me.lnklblcontact.Name = "lnklblcontact"
        Me.lnklblcontact.Size = New System.Drawing.Size(57, 16)
        Me.lnklblcontact.TabIndex = 3
        Me.lnklblcontact.TabStop = True
        Me.lnklblcontact.Text = "Contact"
        '
        'lnklblteam
        '
        Me.lnklblteam.AutoSize = True
        Me.lnklblteam.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblteam.Location = New System.Drawing.Point(25, 231)
        Me.lnklblteam.Name = "lnklblteam"
        Me.lnklblteam.Size = New System.Drawing.Size(44, 16)
        Me.lnklblteam.TabIndex = 4
        Me.lnklblteam.TabStop = True
        Me.lnklblteam.Text = "Team"
        '
        'lnklblsmt
        '
        Me.lnklblsmt.AutoSize = True
        Me.lnklblsmt.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblsmt.Location = New System.Drawing.Point(14, 269)
        Me.lnklblsmt.Name = "lnklblsmt"
        Me.lnklblsmt.Size = New System.Drawing.Size(98, 16)
        Me.lnklblsmt.TabIndex = 2
        Me.lnklblsmt.TabStop = True
        Me.lnklblsmt.Text = "Supplimentary"
        '
        'lnklblhelp
        '
        Me.lnklblhelp.AutoSize = True
        Me.lnklblhelp.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnklblhelp.Location = New System.Drawing.Point(25, 294)
        Me.lnklblhelp.Name = "lnklblhelp"
        Me.lnklblhelp.Size = New System.Drawing.Size(36, 16)
        Me.lnklblhelp.TabIndex = 5
        Me.lnklblhelp.TabStop = True
        Me.lnklblhelp.Text = "Help"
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
        'wbtit
        '
        Me.wbtit.Location = New System.Drawing.Point(181, 122)
        Me.wbtit.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wbtit.Name = "wbtit"
        Me.wbtit.ScrollBarsEnabled = False
        Me.wbtit.Size = New System.Drawing.Size(730, 36)
        Me.wbtit.TabIndex = 36
        '
        'tlpcontact
        '
        Me.tlpcontact.ColumnCount = 1
        Me.tlpcontact.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpcontact.Controls.Add(Me.pnlmain, 0, 1)
        Me.tlpcontact.Controls.Add(Me.lblcontact, 0, 0)
        Me.tlpcontact.Location = New System.Drawing.Point(181, 173)
        Me.tlpcontact.Name = "tlpcontact"
        Me.tlpcontact.RowCount = 2
        Me.tlpcontact.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 8.0!))
        Me.tlpcontact.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 92.0!))
        Me.tlpcontact.Size = New System.Drawing.Size(807, 492)
        Me.tlpcontact.TabIndex = 37
        '
        'pnlmain
        '
        Me.pnlmain.Controls.Add(Me.wbcontact)
        Me.pnlmain.Location = New System.Drawing.Point(3, 42)
        Me.pnlmain.Name = "pnlmain"
        Me.pnlmain.Size = New System.Drawing.Size(725, 337)
        Me.pnlmain.TabIndex = 32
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
        Me.lblcontact.Text = "About GenomeABC"
        Me.lblcontact.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        'pnlfot
        '
        Me.pnlfot.BackgroundImage = Global.GenomeABC.My.Resources.Resources.header41
        Me.pnlfot.Controls.Add(Me.tlpfooter)
        Me.pnlfot.ForeColor = System.Drawing.Color.White
        Me.pnlfot.Location = New System.Drawing.Point(90, 671)
        Me.pnlfot.Name = "pnlfot"
        Me.pnlfot.Size = New System.Drawing.Size(915, 68)
        Me.pnlfot.TabIndex = 33
        '
        'home
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1094, 873)
        Me.Controls.Add(Me.gbextlnk)
        Me.Controls.Add(Me.pnlhad)
        Me.Controls.Add(Me.gbintlnk)
        Me.Controls.Add(Me.wbtit)
        Me.Controls.Add(Me.tlpcontact)
        Me.Controls.Add(Me.pnlfot)
        Me.Name = "home"
        Me.Text = "GenomeABC"
        Me.gbextlnk.ResumeLayout(False)
        Me.gbextlnk.PerformLayout()
        Me.pnlhad.ResumeLayout(False)
        Me.pnlhad.PerformLayout()
        Me.gbintlnk.ResumeLayout(False)
        Me.gbintlnk.PerformLayout()
        Me.tlpcontact.ResumeLayout(False)
        Me.pnlmain.ResumeLayout(False)
        Me.tlpfooter.ResumeLayout(False)
        Me.tlpfooter.PerformLayout()
        Me.pnlfot.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbextlnk As System.Windows.Forms.GroupBox
    Friend WithEvents lnklblraghav As System.Windows.Forms.LinkLabel
    Friend WithEvents lnklblbic As System.Windows.Forms.LinkLabel
    Friend WithEvents lnklblcrdd As System.Windows.Forms.LinkLabel
    Friend WithEvents lnklblimtech As System.Windows.Forms.LinkLabel
    Friend WithEvents pnlhad As System.Windows.Forms.Panel
    Friend WithEvents lblhadtit As System.Windows.Forms.Label
    Friend WithEvents gbintlnk As System.Windows.Forms.GroupBox
    Friend WithEvents lnklblhome As System.Windows.Forms.LinkLabel
    Friend WithEvents lnklblsubmit As System.Windows.Forms.LinkLabel
    Friend WithEvents lnklblcontact As System.Windows.Forms.LinkLabel
    Friend WithEvents lnklblteam As System.Windows.Forms.LinkLabel
    Friend WithEvents lnklblsmt As System.Windows.Forms.LinkLabel
    Friend WithEvents lnklblhelp As System.Windows.Forms.LinkLabel
    Friend WithEvents lnklblfotsmy As System.Windows.Forms.LinkLabel
    Friend WithEvents lnklblfothlp As System.Windows.Forms.LinkLabel
    Friend WithEvents lnklblfotcnt As System.Windows.Forms.LinkLabel
    Friend WithEvents lnklblfotsub As System.Windows.Forms.LinkLabel
    Friend WithEvents lnklblfothom As System.Windows.Forms.LinkLabel
    Friend WithEvents lnklblfottem As System.Windows.Forms.LinkLabel
    Friend WithEvents wbtit As System.Windows.Forms.WebBrowser
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents tlpcontact As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents pnlmain As System.Windows.Forms.Panel
    Friend WithEvents wbcontact As System.Windows.Forms.WebBrowser
    Friend WithEvents lblcontact As System.Windows.Forms.Label
    Friend WithEvents tlpfooter As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents pnlfot As System.Windows.Forms.Panel
    Friend WithEvents SaveFileDialog2 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
End Class
