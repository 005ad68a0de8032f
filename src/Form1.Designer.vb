<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.titleEbay = New System.Windows.Forms.PictureBox
        Me.lblTitle = New System.Windows.Forms.Label
        Me.lblBuyItemPrice = New System.Windows.Forms.Label
        Me.lblBuyPostagePrice = New System.Windows.Forms.Label
        Me.lblSellPostagePrice = New System.Windows.Forms.Label
        Me.lblSellItemPrice = New System.Windows.Forms.Label
        Me.lblPound1 = New System.Windows.Forms.Label
        Me.lblPound2 = New System.Windows.Forms.Label
        Me.lblPound3 = New System.Windows.Forms.Label
        Me.lblPound4 = New System.Windows.Forms.Label
        Me.lblBuyingSection = New System.Windows.Forms.Label
        Me.lblSellingSection = New System.Windows.Forms.Label
        Me.txtBuyingItemPrice = New System.Windows.Forms.TextBox
        Me.txtBuyingPostagePrice = New System.Windows.Forms.TextBox
        Me.txtSellingItemPrice = New System.Windows.Forms.TextBox
        Me.txtSellingPostagePrice = New System.Windows.Forms.TextBox
        Me.lblProfit = New System.Windows.Forms.Label
        Me.lblPound5 = New System.Windows.Forms.Label
        Me.txtProfit = New System.Windows.Forms.TextBox
        Me.btnCalculate = New System.Windows.Forms.Button
        Me.btnReset = New System.Windows.Forms.Button
        Me.lblProgrammedBy = New System.Windows.Forms.Label
        CType(Me.titleEbay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'titleEbay
        '
        Me.titleEbay.Image = CType(resources.GetObject("titleEbay.Image"), System.Drawing.Image)
        Me.titleEbay.Location = New System.Drawing.Point(75, 9)
        Me.titleEbay.Name = "titleEbay"
        Me.titleEbay.Size = New System.Drawing.Size(67, 25)
        Me.titleEbay.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.titleEbay.TabIndex = 0
        Me.titleEbay.TabStop = False
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(139, 12)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(160, 22)
        Me.lblTitle.TabIndex = 1
        Me.lblTitle.Text = "Profit Calculator"
        '
        'lblBuyItemPrice
        '
        Me.lblBuyItemPrice.AutoSize = True
        Me.lblBuyItemPrice.BackColor = System.Drawing.Color.Transparent
        Me.lblBuyItemPrice.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBuyItemPrice.Location = New System.Drawing.Point(45, 84)
        Me.lblBuyItemPrice.Name = "lblBuyItemPrice"
        Me.lblBuyItemPrice.Size = New System.Drawing.Size(56, 14)
        Me.lblBuyItemPrice.TabIndex = 2
        Me.lblBuyItemPrice.Text = "Item Price:"
        '
        'lblBuyPostagePrice
        '
        Me.lblBuyPostagePrice.AutoSize = True
        Me.lblBuyPostagePrice.BackColor = System.Drawing.Color.Transparent
        Me.lblBuyPostagePrice.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBuyPostagePrice.Location = New System.Drawing.Point(184, 84)
        Me.lblBuyPostagePrice.Name = "lblBuyPostagePrice"
        Me.lblBuyPostagePrice.Size = New System.Drawing.Size(76, 14)
        Me.lblBuyPostagePrice.TabIndex = 3
        Me.lblBuyPostagePrice.Text = "Postage Price:"
        '
        'lblSellPostagePrice
        '
        Me.lblSellPostagePrice.AutoSize = True
        Me.lblSellPostagePrice.BackColor = System.Drawing.Color.Transparent
        Me.lblSellPostagePrice.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSellPostagePrice.Location = New System.Drawing.Point(184, 156)
        Me.lblSellPostagePrice.Name = "lblSellPostagePrice"
        Me.lblSellPostagePrice.Size = New System.Drawing.Size(76, 14)
        Me.lblSellPostagePrice.TabIndex = 4
        Me.lblSellPostagePrice.Text = "Postage Price:"
        '
        'lblSellItemPrice
        '
        Me.lblSellItemPrice.AutoSize = True
        Me.lblSellItemPrice.BackColor = System.Drawing.Color.Transparent
        Me.lblSellItemPrice.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSellItemPrice.Location = New System.Drawing.Point(43, 156)
        Me.lblSellItemPrice.Name = "lblSellItemPrice"
        Me.lblSellItemPrice.Size = New System.Drawing.Size(58, 14)
        Me.lblSellItemPrice.TabIndex = 5
        Me.lblSellItemPrice.Text = "Sale Price:"
        '
        'lblPound1
        '
        Me.lblPound1.AutoSize = True
        Me.lblPound1.BackColor = System.Drawing.Color.Transparent
        Me.lblPound1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPound1.Location = New System.Drawing.Point(98, 84)
        Me.lblPound1.Name = "lblPound1"
        Me.lblPound1.Size = New System.Drawing.Size(13, 14)
        Me.lblPound1.TabIndex = 6
        Me.lblPound1.Text = "£"
        '
        'lblPound2
        '
        Me.lblPound2.AutoSize = True
        Me.lblPound2.BackColor = System.Drawing.Color.Transparent
        Me.lblPound2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPound2.Location = New System.Drawing.Point(257, 84)
        Me.lblPound2.Name = "lblPound2"
        Me.lblPound2.Size = New System.Drawing.Size(13, 14)
        Me.lblPound2.TabIndex = 7
        Me.lblPound2.Text = "£"
        '
        'lblPound3
        '
        Me.lblPound3.AutoSize = True
        Me.lblPound3.BackColor = System.Drawing.Color.Transparent
        Me.lblPound3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPound3.Location = New System.Drawing.Point(98, 156)
        Me.lblPound3.Name = "lblPound3"
        Me.lblPound3.Size = New System.Drawing.Size(13, 14)
        Me.lblPound3.TabIndex = 8
        Me.lblPound3.Text = "£"
        '
        'lblPound4
        '
        Me.lblPound4.AutoSize = True
        Me.lblPound4.BackColor = System.Drawing.Color.Transparent
        Me.lblPound4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPound4.Location = New System.Drawing.Point(257, 156)
        Me.lblPound4.Name = "lblPound4"
        Me.lblPound4.Size = New System.Drawing.Size(13, 14)
        Me.lblPound4.TabIndex = 9
        Me.lblPound4.Text = "£"
        '
        'lblBuyingSection
        '
        Me.lblBuyingSection.AutoSize = True
        Me.lblBuyingSection.BackColor = System.Drawing.Color.Transparent
        Me.lblBuyingSection.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBuyingSection.Location = New System.Drawing.Point(12, 56)
        Me.lblBuyingSection.Name = "lblBuyingSection"
        Me.lblBuyingSection.Size = New System.Drawing.Size(104, 16)
        Me.lblBuyingSection.TabIndex = 10
        Me.lblBuyingSection.Text = "Buying Section"
        '
        'lblSellingSection
        '
        Me.lblSellingSection.AutoSize = True
        Me.lblSellingSection.BackColor = System.Drawing.Color.Transparent
        Me.lblSellingSection.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSellingSection.Location = New System.Drawing.Point(12, 128)
        Me.lblSellingSection.Name = "lblSellingSection"
        Me.lblSellingSection.Size = New System.Drawing.Size(105, 16)
        Me.lblSellingSection.TabIndex = 11
        Me.lblSellingSection.Text = "Selling Section"
        '
        'txtBuyingItemPrice
        '
        Me.txtBuyingItemPrice.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyingItemPrice.Location = New System.Drawing.Point(117, 81)
        Me.txtBuyingItemPrice.MaxLength = 5
        Me.txtBuyingItemPrice.Name = "txtBuyingItemPrice"
        Me.txtBuyingItemPrice.Size = New System.Drawing.Size(61, 20)
        Me.txtBuyingItemPrice.TabIndex = 12
        '
        'txtBuyingPostagePrice
        '
        Me.txtBuyingPostagePrice.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBuyingPostagePrice.Location = New System.Drawing.Point(276, 81)
        Me.txtBuyingPostagePrice.MaxLength = 5
        Me.txtBuyingPostagePrice.Name = "txtBuyingPostagePrice"
        Me.txtBuyingPostagePrice.Size = New System.Drawing.Size(61, 20)
        Me.txtBuyingPostagePrice.TabIndex = 13
        '
        'txtSellingItemPrice
        '
        Me.txtSellingItemPrice.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSellingItemPrice.Location = New System.Drawing.Point(117, 153)
        Me.txtSellingItemPrice.MaxLength = 5
        Me.txtSellingItemPrice.Name = "txtSellingItemPrice"
        Me.txtSellingItemPrice.Size = New System.Drawing.Size(61, 20)
        Me.txtSellingItemPrice.TabIndex = 14
        '
        'txtSellingPostagePrice
        '
        Me.txtSellingPostagePrice.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSellingPostagePrice.Location = New System.Drawing.Point(276, 153)
        Me.txtSellingPostagePrice.MaxLength = 5
        Me.txtSellingPostagePrice.Name = "txtSellingPostagePrice"
        Me.txtSellingPostagePrice.Size = New System.Drawing.Size(61, 20)
        Me.txtSellingPostagePrice.TabIndex = 15
        '
        'lblProfit
        '
        Me.lblProfit.AutoSize = True
        Me.lblProfit.BackColor = System.Drawing.Color.Transparent
        Me.lblProfit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProfit.Location = New System.Drawing.Point(9, 221)
        Me.lblProfit.Name = "lblProfit"
        Me.lblProfit.Size = New System.Drawing.Size(127, 14)
        Me.lblProfit.TabIndex = 16
        Me.lblProfit.Text = "You will make a profit of:"
        '
        'lblPound5
        '
        Me.lblPound5.AutoSize = True
        Me.lblPound5.BackColor = System.Drawing.Color.Transparent
        Me.lblPound5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPound5.Location = New System.Drawing.Point(137, 222)
        Me.lblPound5.Name = "lblPound5"
        Me.lblPound5.Size = New System.Drawing.Size(13, 14)
        Me.lblPound5.TabIndex = 17
        Me.lblPound5.Text = "£"
        '
        'txtProfit
        '
        Me.txtProfit.BackColor = System.Drawing.SystemColors.Window
        Me.txtProfit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtProfit.Location = New System.Drawing.Point(156, 219)
        Me.txtProfit.MaxLength = 5
        Me.txtProfit.Name = "txtProfit"
        Me.txtProfit.ReadOnly = True
        Me.txtProfit.Size = New System.Drawing.Size(61, 20)
        Me.txtProfit.TabIndex = 18
        '
        'btnCalculate
        '
        Me.btnCalculate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculate.Location = New System.Drawing.Point(12, 184)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(75, 23)
        Me.btnCalculate.TabIndex = 19
        Me.btnCalculate.Text = "Calculate"
        Me.btnCalculate.UseVisualStyleBackColor = True
        '
        'btnReset
        '
        Me.btnReset.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReset.Location = New System.Drawing.Point(12, 260)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(75, 23)
        Me.btnReset.TabIndex = 20
        Me.btnReset.Text = "Reset"
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'lblProgrammedBy
        '
        Me.lblProgrammedBy.AutoSize = True
        Me.lblProgrammedBy.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblProgrammedBy.Location = New System.Drawing.Point(184, 278)
        Me.lblProgrammedBy.Name = "lblProgrammedBy"
        Me.lblProgrammedBy.Size = New System.Drawing.Size(163, 14)
        Me.lblProgrammedBy.TabIndex = 21
        Me.lblProgrammedBy.Text = "Programmed by Alex Example"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(374, 310)
        Me.Controls.Add(Me.lblProgrammedBy)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.txtProfit)
        Me.Controls.Add(Me.lblPound5)
        Me.Controls.Add(Me.lblProfit)
        Me.Controls.Add(Me.txtSellingPostagePrice)
        Me.Controls.Add(Me.txtSellingItemPrice)
        Me.Controls.Add(Me.txtBuyingPostagePrice)
        Me.Controls.Add(Me.txtBuyingItemPrice)
        Me.Controls.Add(Me.lblSellingSection)
        Me.Controls.Add(Me.lblBuyingSection)
        Me.Controls.Add(Me.lblPound4)
        Me.Controls.Add(Me.lblPound3)
        Me.Controls.Add(Me.lblPound2)
        Me.Controls.Add(Me.lblPound1)
        Me.Controls.Add(Me.lblSellItemPrice)
        Me.Controls.Add(Me.lblSellPostagePrice)
        Me.Controls.Add(Me.lblBuyPostagePrice)
        Me.Controls.Add(Me.lblBuyItemPrice)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.titleEbay)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Ebay Profit Calculator (UK)"
        CType(Me.titleEbay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents titleEbay As System.Windows.Forms.PictureBox
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lblBuyItemPrice As System.Windows.Forms.Label
    Friend WithEvents lblBuyPostagePrice As System.Windows.Forms.Label
    Friend WithEvents lblSellPostagePrice As System.Windows.Forms.Label
    Friend WithEvents lblSellItemPrice As System.Windows.Forms.Label
    Friend WithEvents lblPound1 As System.Windows.Forms.Label
    Friend WithEvents lblPound2 As System.Windows.Forms.Label
    Friend WithEvents lblPound3 As System.Windows.Forms.Label
    Friend WithEvents lblPound4 As System.Windows.Forms.Label
    Friend WithEvents lblBuyingSection As System.Windows.Forms.Label
    Friend WithEvents lblSellingSection As System.Windows.Forms.Label
    Friend WithEvents txtBuyingItemPrice As System.Windows.Forms.TextBox
    Friend WithEvents txtBuyingPostagePrice As System.Windows.Forms.TextBox
    Friend WithEvents txtSellingItemPrice As System.Windows.Forms.TextBox
    Friend WithEvents txtSellingPostagePrice As System.Windows.Forms.TextBox
    Friend WithEvents lblProfit As System.Windows.Forms.Label
    Friend WithEvents lblPound5 As System.Windows.Forms.Label
    Friend WithEvents txtProfit As System.Windows.Forms.TextBox
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents lblProgrammedBy As System.Windows.Forms.Label

End Class
