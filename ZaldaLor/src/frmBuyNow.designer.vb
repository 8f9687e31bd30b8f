<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBuyNow
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBuyNow))
        Me.picGetFull = New System.Windows.Forms.PictureBox()
        Me.lblEvaluation = New System.Windows.Forms.Label()
        Me.lblWebsite = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cmdOrder = New System.Windows.Forms.Button()
        Me.cmdLater = New System.Windows.Forms.Button()
        Me.lblFooter = New System.Windows.Forms.Label()
        Me.gbPaymentOptions = New System.Windows.Forms.GroupBox()
        Me.picSecure = New System.Windows.Forms.PictureBox()
        Me.picPaymentOptions = New System.Windows.Forms.PictureBox()
        Me.lblAcceptedPayment = New System.Windows.Forms.Label()
        Me.gbWhyPurchase = New System.Windows.Forms.GroupBox()
        Me.gbSpecial = New System.Windows.Forms.GroupBox()
        Me.lblSpecial6 = New System.Windows.Forms.Label()
        Me.lblSpecial5 = New System.Windows.Forms.Label()
        Me.lblSpecial4 = New System.Windows.Forms.Label()
        Me.lblSpecial3 = New System.Windows.Forms.Label()
        Me.lblSpecial2 = New System.Windows.Forms.Label()
        Me.lblSpecial1 = New System.Windows.Forms.Label()
        Me.picBigYes = New System.Windows.Forms.PictureBox()
        Me.picSpecial = New System.Windows.Forms.PictureBox()
        Me.lblBenefit9 = New System.Windows.Forms.Label()
        Me.lblBenefit8 = New System.Windows.Forms.Label()
        Me.lblBenefit7 = New System.Windows.Forms.Label()
        Me.lblBenefit6 = New System.Windows.Forms.Label()
        Me.lblBenefit5 = New System.Windows.Forms.Label()
        Me.lblBenefit4 = New System.Windows.Forms.Label()
        Me.lblBenefit3 = New System.Windows.Forms.Label()
        Me.lblBenefit2 = New System.Windows.Forms.Label()
        Me.lblBenefit1 = New System.Windows.Forms.Label()
        Me.picYes6 = New System.Windows.Forms.PictureBox()
        Me.picYes5 = New System.Windows.Forms.PictureBox()
        Me.picYes4 = New System.Windows.Forms.PictureBox()
        Me.picYes3 = New System.Windows.Forms.PictureBox()
        Me.picYes2 = New System.Windows.Forms.PictureBox()
        Me.picYes1 = New System.Windows.Forms.PictureBox()
        Me.picWhyPurchase = New System.Windows.Forms.PictureBox()
        Me.picLogo = New System.Windows.Forms.PictureBox()
        CType(Me.picGetFull, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbPaymentOptions.SuspendLayout()
        CType(Me.picSecure, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picPaymentOptions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbWhyPurchase.SuspendLayout()
        Me.gbSpecial.SuspendLayout()
        CType(Me.picBigYes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSpecial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picYes6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picYes5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picYes4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picYes3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picYes2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picYes1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picWhyPurchase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picGetFull
        '
        Me.picGetFull.Image = CType(resources.GetObject("picGetFull.Image"), System.Drawing.Image)
        Me.picGetFull.InitialImage = CType(resources.GetObject("picGetFull.InitialImage"), System.Drawing.Image)
        Me.picGetFull.Location = New System.Drawing.Point(108, 16)
        Me.picGetFull.Name = "picGetFull"
        Me.picGetFull.Size = New System.Drawing.Size(372, 30)
        Me.picGetFull.TabIndex = 0
        Me.picGetFull.TabStop = False
        '
        'lblEvaluation
        '
        Me.lblEvaluation.AutoSize = True
        Me.lblEvaluation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEvaluation.Location = New System.Drawing.Point(115, 50)
        Me.lblEvaluation.Name = "lblEvaluation"
        Me.lblEvaluation.Size = New System.Drawing.Size(355, 13)
        Me.lblEvaluation.TabIndex = 1
        Me.lblEvaluation.Text = "This is an evaluation version with a limited of free conversion"
        '
        'lblWebsite
        '
        Me.lblWebsite.AutoSize = True
        Me.lblWebsite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWebsite.ForeColor = System.Drawing.Color.Blue
        Me.lblWebsite.Location = New System.Drawing.Point(214, 68)
        Me.lblWebsite.Name = "lblWebsite"
        Me.lblWebsite.Size = New System.Drawing.Size(168, 13)
        Me.lblWebsite.TabIndex = 2
        Me.lblWebsite.Text = "http://www.raldavioshareware.com"
        Me.ToolTip1.SetToolTip(Me.lblWebsite, "Visit http://www.raldavioshareware.com")
        '
        'cmdOrder
        '
        Me.cmdOrder.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOrder.Location = New System.Drawing.Point(338, 296)
        Me.cmdOrder.Name = "cmdOrder"
        Me.cmdOrder.Size = New System.Drawing.Size(159, 52)
        Me.cmdOrder.TabIndex = 0
        Me.cmdOrder.Text = "&Buy Now"
        Me.ToolTip1.SetToolTip(Me.cmdOrder, "Buy Now")
        Me.cmdOrder.UseVisualStyleBackColor = True
        '
        'cmdLater
        '
        Me.cmdLater.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLater.Location = New System.Drawing.Point(338, 356)
        Me.cmdLater.Name = "cmdLater"
        Me.cmdLater.Size = New System.Drawing.Size(159, 44)
        Me.cmdLater.TabIndex = 1
        Me.cmdLater.Text = "Later"
        Me.ToolTip1.SetToolTip(Me.cmdLater, "Later")
        Me.cmdLater.UseVisualStyleBackColor = True
        '
        'lblFooter
        '
        Me.lblFooter.AutoSize = True
        Me.lblFooter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFooter.Location = New System.Drawing.Point(58, 408)
        Me.lblFooter.Name = "lblFooter"
        Me.lblFooter.Size = New System.Drawing.Size(375, 13)
        Me.lblFooter.TabIndex = 4
        Me.lblFooter.Text = "© 2001- 2017 Raldavio Software Sdn Bhd. All Rights Reserved.  ZaldaLor 1.2"
        '
        'gbPaymentOptions
        '
        Me.gbPaymentOptions.Controls.Add(Me.picSecure)
        Me.gbPaymentOptions.Controls.Add(Me.picPaymentOptions)
        Me.gbPaymentOptions.Controls.Add(Me.lblAcceptedPayment)
        Me.gbPaymentOptions.Location = New System.Drawing.Point(338, 85)
        Me.gbPaymentOptions.Name = "gbPaymentOptions"
        Me.gbPaymentOptions.Size = New System.Drawing.Size(159, 164)
        Me.gbPaymentOptions.TabIndex = 7
        Me.gbPaymentOptions.TabStop = False
        '
        'picSecure
        '
        Me.picSecure.Image = CType(resources.GetObject("picSecure.Image"), System.Drawing.Image)
        Me.picSecure.Location = New System.Drawing.Point(5, 130)
        Me.picSecure.Name = "picSecure"
        Me.picSecure.Size = New System.Drawing.Size(143, 28)
        Me.picSecure.TabIndex = 9
        Me.picSecure.TabStop = False
        '
        'picPaymentOptions
        '
        Me.picPaymentOptions.Image = CType(resources.GetObject("picPaymentOptions.Image"), System.Drawing.Image)
        Me.picPaymentOptions.Location = New System.Drawing.Point(3, 11)
        Me.picPaymentOptions.Name = "picPaymentOptions"
        Me.picPaymentOptions.Size = New System.Drawing.Size(151, 61)
        Me.picPaymentOptions.TabIndex = 8
        Me.picPaymentOptions.TabStop = False
        '
        'lblAcceptedPayment
        '
        Me.lblAcceptedPayment.Location = New System.Drawing.Point(6, 73)
        Me.lblAcceptedPayment.Name = "lblAcceptedPayment"
        Me.lblAcceptedPayment.Size = New System.Drawing.Size(145, 55)
        Me.lblAcceptedPayment.TabIndex = 0
        Me.lblAcceptedPayment.Text = "We accept payment via Paypal, credit card, check, money order, and purchase order" & _
            "."
        '
        'gbWhyPurchase
        '
        Me.gbWhyPurchase.Controls.Add(Me.gbSpecial)
        Me.gbWhyPurchase.Controls.Add(Me.picSpecial)
        Me.gbWhyPurchase.Controls.Add(Me.lblBenefit9)
        Me.gbWhyPurchase.Controls.Add(Me.lblBenefit8)
        Me.gbWhyPurchase.Controls.Add(Me.lblBenefit7)
        Me.gbWhyPurchase.Controls.Add(Me.lblBenefit6)
        Me.gbWhyPurchase.Controls.Add(Me.lblBenefit5)
        Me.gbWhyPurchase.Controls.Add(Me.lblBenefit4)
        Me.gbWhyPurchase.Controls.Add(Me.lblBenefit3)
        Me.gbWhyPurchase.Controls.Add(Me.lblBenefit2)
        Me.gbWhyPurchase.Controls.Add(Me.lblBenefit1)
        Me.gbWhyPurchase.Controls.Add(Me.picYes6)
        Me.gbWhyPurchase.Controls.Add(Me.picYes5)
        Me.gbWhyPurchase.Controls.Add(Me.picYes4)
        Me.gbWhyPurchase.Controls.Add(Me.picYes3)
        Me.gbWhyPurchase.Controls.Add(Me.picYes2)
        Me.gbWhyPurchase.Controls.Add(Me.picYes1)
        Me.gbWhyPurchase.Controls.Add(Me.picWhyPurchase)
        Me.gbWhyPurchase.Location = New System.Drawing.Point(8, 85)
        Me.gbWhyPurchase.Name = "gbWhyPurchase"
        Me.gbWhyPurchase.Size = New System.Drawing.Size(320, 315)
        Me.gbWhyPurchase.TabIndex = 8
        Me.gbWhyPurchase.TabStop = False
        '
        'gbSpecial
        '
        Me.gbSpecial.Controls.Add(Me.lblSpecial6)
        Me.gbSpecial.Controls.Add(Me.lblSpecial5)
        Me.gbSpecial.Controls.Add(Me.lblSpecial4)
        Me.gbSpecial.Controls.Add(Me.lblSpecial3)
        Me.gbSpecial.Controls.Add(Me.lblSpecial2)
        Me.gbSpecial.Controls.Add(Me.lblSpecial1)
        Me.gbSpecial.Controls.Add(Me.picBigYes)
        Me.gbSpecial.Location = New System.Drawing.Point(14, 225)
        Me.gbSpecial.Name = "gbSpecial"
        Me.gbSpecial.Size = New System.Drawing.Size(292, 76)
        Me.gbSpecial.TabIndex = 26
        Me.gbSpecial.TabStop = False
        '
        'lblSpecial6
        '
        Me.lblSpecial6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpecial6.ForeColor = System.Drawing.Color.Blue
        Me.lblSpecial6.Location = New System.Drawing.Point(61, 48)
        Me.lblSpecial6.Name = "lblSpecial6"
        Me.lblSpecial6.Size = New System.Drawing.Size(116, 16)
        Me.lblSpecial6.TabIndex = 3
        Me.lblSpecial6.Text = "Buy Now"
        '
        'lblSpecial5
        '
        Me.lblSpecial5.Location = New System.Drawing.Point(170, 32)
        Me.lblSpecial5.Name = "lblSpecial5"
        Me.lblSpecial5.Size = New System.Drawing.Size(96, 16)
        Me.lblSpecial5.TabIndex = 29
        Me.lblSpecial5.Text = "for 12 months."
        '
        'lblSpecial4
        '
        Me.lblSpecial4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpecial4.Location = New System.Drawing.Point(61, 32)
        Me.lblSpecial4.Name = "lblSpecial4"
        Me.lblSpecial4.Size = New System.Drawing.Size(112, 16)
        Me.lblSpecial4.TabIndex = 28
        Me.lblSpecial4.Text = "FREE UPGRADES"
        '
        'lblSpecial3
        '
        Me.lblSpecial3.Location = New System.Drawing.Point(156, 16)
        Me.lblSpecial3.Name = "lblSpecial3"
        Me.lblSpecial3.Size = New System.Drawing.Size(116, 16)
        Me.lblSpecial3.TabIndex = 27
        Me.lblSpecial3.Text = "and receive unlimited"
        '
        'lblSpecial2
        '
        Me.lblSpecial2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpecial2.Location = New System.Drawing.Point(110, 16)
        Me.lblSpecial2.Name = "lblSpecial2"
        Me.lblSpecial2.Size = New System.Drawing.Size(49, 16)
        Me.lblSpecial2.TabIndex = 26
        Me.lblSpecial2.Text = "TODAY"
        '
        'lblSpecial1
        '
        Me.lblSpecial1.Location = New System.Drawing.Point(61, 16)
        Me.lblSpecial1.Name = "lblSpecial1"
        Me.lblSpecial1.Size = New System.Drawing.Size(52, 16)
        Me.lblSpecial1.TabIndex = 25
        Me.lblSpecial1.Text = "Purchase"
        '
        'picBigYes
        '
        Me.picBigYes.Image = CType(resources.GetObject("picBigYes.Image"), System.Drawing.Image)
        Me.picBigYes.Location = New System.Drawing.Point(18, 23)
        Me.picBigYes.Name = "picBigYes"
        Me.picBigYes.Size = New System.Drawing.Size(37, 35)
        Me.picBigYes.TabIndex = 15
        Me.picBigYes.TabStop = False
        '
        'picSpecial
        '
        Me.picSpecial.Image = CType(resources.GetObject("picSpecial.Image"), System.Drawing.Image)
        Me.picSpecial.Location = New System.Drawing.Point(10, 205)
        Me.picSpecial.Name = "picSpecial"
        Me.picSpecial.Size = New System.Drawing.Size(205, 15)
        Me.picSpecial.TabIndex = 25
        Me.picSpecial.TabStop = False
        '
        'lblBenefit9
        '
        Me.lblBenefit9.Location = New System.Drawing.Point(97, 167)
        Me.lblBenefit9.Name = "lblBenefit9"
        Me.lblBenefit9.Size = New System.Drawing.Size(200, 16)
        Me.lblBenefit9.TabIndex = 24
        Me.lblBenefit9.Text = "30-Day money back guarantee"
        '
        'lblBenefit8
        '
        Me.lblBenefit8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBenefit8.Location = New System.Drawing.Point(40, 167)
        Me.lblBenefit8.Name = "lblBenefit8"
        Me.lblBenefit8.Size = New System.Drawing.Size(61, 16)
        Me.lblBenefit8.TabIndex = 23
        Me.lblBenefit8.Text = "Risk-Free"
        '
        'lblBenefit7
        '
        Me.lblBenefit7.Location = New System.Drawing.Point(61, 141)
        Me.lblBenefit7.Name = "lblBenefit7"
        Me.lblBenefit7.Size = New System.Drawing.Size(251, 16)
        Me.lblBenefit7.TabIndex = 22
        Me.lblBenefit7.Text = "recurring fees. Pay once and you own it. Period"
        '
        'lblBenefit6
        '
        Me.lblBenefit6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBenefit6.Location = New System.Drawing.Point(40, 141)
        Me.lblBenefit6.Name = "lblBenefit6"
        Me.lblBenefit6.Size = New System.Drawing.Size(25, 16)
        Me.lblBenefit6.TabIndex = 21
        Me.lblBenefit6.Text = "NO"
        '
        'lblBenefit5
        '
        Me.lblBenefit5.Location = New System.Drawing.Point(40, 115)
        Me.lblBenefit5.Name = "lblBenefit5"
        Me.lblBenefit5.Size = New System.Drawing.Size(270, 16)
        Me.lblBenefit5.TabIndex = 20
        Me.lblBenefit5.Text = "Ordering  is easy which will take around 5-10 minutes"
        '
        'lblBenefit4
        '
        Me.lblBenefit4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBenefit4.Location = New System.Drawing.Point(175, 89)
        Me.lblBenefit4.Name = "lblBenefit4"
        Me.lblBenefit4.Size = New System.Drawing.Size(94, 16)
        Me.lblBenefit4.TabIndex = 19
        Me.lblBenefit4.Text = "USD $ 29.95"
        '
        'lblBenefit3
        '
        Me.lblBenefit3.Location = New System.Drawing.Point(40, 89)
        Me.lblBenefit3.Name = "lblBenefit3"
        Me.lblBenefit3.Size = New System.Drawing.Size(143, 16)
        Me.lblBenefit3.TabIndex = 18
        Me.lblBenefit3.Text = "The licensed version is only"
        '
        'lblBenefit2
        '
        Me.lblBenefit2.Location = New System.Drawing.Point(40, 63)
        Me.lblBenefit2.Name = "lblBenefit2"
        Me.lblBenefit2.Size = New System.Drawing.Size(251, 16)
        Me.lblBenefit2.TabIndex = 17
        Me.lblBenefit2.Text = "Free technical support with priority"
        '
        'lblBenefit1
        '
        Me.lblBenefit1.Location = New System.Drawing.Point(40, 37)
        Me.lblBenefit1.Name = "lblBenefit1"
        Me.lblBenefit1.Size = New System.Drawing.Size(251, 16)
        Me.lblBenefit1.TabIndex = 16
        Me.lblBenefit1.Text = "This trial version stops working after 9 conversions"
        '
        'picYes6
        '
        Me.picYes6.Image = CType(resources.GetObject("picYes6.Image"), System.Drawing.Image)
        Me.picYes6.Location = New System.Drawing.Point(20, 140)
        Me.picYes6.Name = "picYes6"
        Me.picYes6.Size = New System.Drawing.Size(19, 16)
        Me.picYes6.TabIndex = 15
        Me.picYes6.TabStop = False
        '
        'picYes5
        '
        Me.picYes5.Image = CType(resources.GetObject("picYes5.Image"), System.Drawing.Image)
        Me.picYes5.Location = New System.Drawing.Point(20, 166)
        Me.picYes5.Name = "picYes5"
        Me.picYes5.Size = New System.Drawing.Size(19, 16)
        Me.picYes5.TabIndex = 14
        Me.picYes5.TabStop = False
        '
        'picYes4
        '
        Me.picYes4.Image = CType(resources.GetObject("picYes4.Image"), System.Drawing.Image)
        Me.picYes4.Location = New System.Drawing.Point(20, 88)
        Me.picYes4.Name = "picYes4"
        Me.picYes4.Size = New System.Drawing.Size(19, 16)
        Me.picYes4.TabIndex = 13
        Me.picYes4.TabStop = False
        '
        'picYes3
        '
        Me.picYes3.Image = CType(resources.GetObject("picYes3.Image"), System.Drawing.Image)
        Me.picYes3.Location = New System.Drawing.Point(20, 62)
        Me.picYes3.Name = "picYes3"
        Me.picYes3.Size = New System.Drawing.Size(19, 16)
        Me.picYes3.TabIndex = 12
        Me.picYes3.TabStop = False
        '
        'picYes2
        '
        Me.picYes2.Image = CType(resources.GetObject("picYes2.Image"), System.Drawing.Image)
        Me.picYes2.Location = New System.Drawing.Point(20, 114)
        Me.picYes2.Name = "picYes2"
        Me.picYes2.Size = New System.Drawing.Size(19, 16)
        Me.picYes2.TabIndex = 11
        Me.picYes2.TabStop = False
        '
        'picYes1
        '
        Me.picYes1.Image = CType(resources.GetObject("picYes1.Image"), System.Drawing.Image)
        Me.picYes1.Location = New System.Drawing.Point(20, 36)
        Me.picYes1.Name = "picYes1"
        Me.picYes1.Size = New System.Drawing.Size(19, 16)
        Me.picYes1.TabIndex = 10
        Me.picYes1.TabStop = False
        '
        'picWhyPurchase
        '
        Me.picWhyPurchase.Image = CType(resources.GetObject("picWhyPurchase.Image"), System.Drawing.Image)
        Me.picWhyPurchase.Location = New System.Drawing.Point(10, 15)
        Me.picWhyPurchase.Name = "picWhyPurchase"
        Me.picWhyPurchase.Size = New System.Drawing.Size(129, 15)
        Me.picWhyPurchase.TabIndex = 9
        Me.picWhyPurchase.TabStop = False
        '
        'picLogo
        '
        Me.picLogo.Image = CType(resources.GetObject("picLogo.Image"), System.Drawing.Image)
        Me.picLogo.Location = New System.Drawing.Point(8, 8)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(82, 78)
        Me.picLogo.TabIndex = 36
        Me.picLogo.TabStop = False
        '
        'frmBuyNow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(504, 428)
        Me.Controls.Add(Me.picLogo)
        Me.Controls.Add(Me.gbWhyPurchase)
        Me.Controls.Add(Me.gbPaymentOptions)
        Me.Controls.Add(Me.cmdLater)
        Me.Controls.Add(Me.cmdOrder)
        Me.Controls.Add(Me.lblFooter)
        Me.Controls.Add(Me.lblWebsite)
        Me.Controls.Add(Me.lblEvaluation)
        Me.Controls.Add(Me.picGetFull)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBuyNow"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Thank you for evaluating ZaldaLor"
        CType(Me.picGetFull, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbPaymentOptions.ResumeLayout(False)
        CType(Me.picSecure, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPaymentOptions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbWhyPurchase.ResumeLayout(False)
        Me.gbSpecial.ResumeLayout(False)
        CType(Me.picBigYes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSpecial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picYes6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picYes5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picYes4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picYes3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picYes2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picYes1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picWhyPurchase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblFooter As System.Windows.Forms.Label
    Friend WithEvents cmdOrder As System.Windows.Forms.Button
    Friend WithEvents cmdLater As System.Windows.Forms.Button
    Friend WithEvents gbPaymentOptions As System.Windows.Forms.GroupBox
    Friend WithEvents lblAcceptedPayment As System.Windows.Forms.Label
    Friend WithEvents picPaymentOptions As System.Windows.Forms.PictureBox
    Friend WithEvents picSecure As System.Windows.Forms.PictureBox
    Friend WithEvents gbWhyPurchase As System.Windows.Forms.GroupBox
    Friend WithEvents picWhyPurchase As System.Windows.Forms.PictureBox
    Friend WithEvents picYes1 As System.Windows.Forms.PictureBox
    Friend WithEvents picYes6 As System.Windows.Forms.PictureBox
    Friend WithEvents picYes5 As System.Windows.Forms.PictureBox
    Friend WithEvents picYes4 As System.Windows.Forms.PictureBox
    Friend WithEvents picYes3 As System.Windows.Forms.PictureBox
    Friend WithEvents picYes2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBenefit1 As System.Windows.Forms.Label
    Friend WithEvents lblBenefit2 As System.Windows.Forms.Label
    Friend WithEvents lblBenefit3 As System.Windows.Forms.Label
    Friend WithEvents lblBenefit4 As System.Windows.Forms.Label
    Friend WithEvents lblBenefit5 As System.Windows.Forms.Label
    Friend WithEvents lblBenefit9 As System.Windows.Forms.Label
    Friend WithEvents lblBenefit8 As System.Windows.Forms.Label
    Friend WithEvents lblBenefit7 As System.Windows.Forms.Label
    Friend WithEvents lblBenefit6 As System.Windows.Forms.Label
    Friend WithEvents picSpecial As System.Windows.Forms.PictureBox
    Friend WithEvents gbSpecial As System.Windows.Forms.GroupBox
    Friend WithEvents picBigYes As System.Windows.Forms.PictureBox
    Friend WithEvents lblSpecial2 As System.Windows.Forms.Label
    Friend WithEvents lblSpecial1 As System.Windows.Forms.Label
    Friend WithEvents lblSpecial3 As System.Windows.Forms.Label
    Friend WithEvents lblSpecial4 As System.Windows.Forms.Label
    Friend WithEvents lblSpecial6 As System.Windows.Forms.Label
    Friend WithEvents lblSpecial5 As System.Windows.Forms.Label
    Friend WithEvents lblEvaluation As System.Windows.Forms.Label
    Friend WithEvents lblWebsite As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents picLogo As System.Windows.Forms.PictureBox
    Friend WithEvents picGetFull As System.Windows.Forms.PictureBox
End Class
