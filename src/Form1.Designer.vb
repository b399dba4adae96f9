<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form은 Dispose를 재정의하여 구성 요소 목록을 정리합니다.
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

    'Windows Form 디자이너에 필요합니다.
    Private components As System.ComponentModel.IContainer

    '참고: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    '수정하려면 Windows Form 디자이너를 사용하십시오.  
    '코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.txtCommission = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.txtSellPrice = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton_Customer = New System.Windows.Forms.RadioButton()
        Me.RadioButton_Seller = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.txtDeliveryCustomer = New System.Windows.Forms.TextBox()
        Me.txtDeliverySeller = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.chkWindowForm = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtBoxFee = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.chkStartCoupang = New System.Windows.Forms.CheckBox()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.쇼핑몰바로가기ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Go_Coupang = New System.Windows.Forms.ToolStripMenuItem()
        Me.Go_Smartstore = New System.Windows.Forms.ToolStripMenuItem()
        Me.Go_11st = New System.Windows.Forms.ToolStripMenuItem()
        Me.판매자센터바로가기ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.쿠팡판매자센터ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.스마트스토어판매자센터ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.번가ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtCommission
        '
        Me.txtCommission.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtCommission.Location = New System.Drawing.Point(138, 17)
        Me.txtCommission.Name = "txtCommission"
        Me.txtCommission.Size = New System.Drawing.Size(108, 26)
        Me.txtCommission.TabIndex = 2
        Me.txtCommission.Text = "12"
        Me.txtCommission.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(25, 91)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 11)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "판가(원)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(25, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 11)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "수수료(%)"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(332, 501)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(82, 11)
        Me.LinkLabel1.TabIndex = 13
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "새버전확인하기"
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(138, 49)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(108, 26)
        Me.TextBox3.TabIndex = 3
        Me.TextBox3.Text = "10000"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(25, 59)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(73, 11)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "매입가(원/개)"
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(14, 27)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.DataGridView1.Size = New System.Drawing.Size(582, 296)
        Me.DataGridView1.TabIndex = 15
        '
        'txtSellPrice
        '
        Me.txtSellPrice.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtSellPrice.Location = New System.Drawing.Point(138, 81)
        Me.txtSellPrice.MaxLength = 10
        Me.txtSellPrice.Name = "txtSellPrice"
        Me.txtSellPrice.Size = New System.Drawing.Size(108, 26)
        Me.txtSellPrice.TabIndex = 4
        Me.txtSellPrice.Text = "12000"
        Me.txtSellPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton_Customer)
        Me.GroupBox1.Controls.Add(Me.RadioButton_Seller)
        Me.GroupBox1.Controls.Add(Me.txtCommission)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.txtSellPrice)
        Me.GroupBox1.Location = New System.Drawing.Point(316, 338)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(280, 139)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "계산하기"
        '
        'RadioButton_Customer
        '
        Me.RadioButton_Customer.AutoSize = True
        Me.RadioButton_Customer.Location = New System.Drawing.Point(157, 113)
        Me.RadioButton_Customer.Name = "RadioButton_Customer"
        Me.RadioButton_Customer.Size = New System.Drawing.Size(89, 15)
        Me.RadioButton_Customer.TabIndex = 9
        Me.RadioButton_Customer.TabStop = True
        Me.RadioButton_Customer.Text = "유료배송상품"
        Me.RadioButton_Customer.UseVisualStyleBackColor = True
        '
        'RadioButton_Seller
        '
        Me.RadioButton_Seller.AutoSize = True
        Me.RadioButton_Seller.Location = New System.Drawing.Point(62, 113)
        Me.RadioButton_Seller.Name = "RadioButton_Seller"
        Me.RadioButton_Seller.Size = New System.Drawing.Size(89, 15)
        Me.RadioButton_Seller.TabIndex = 8
        Me.RadioButton_Seller.TabStop = True
        Me.RadioButton_Seller.Text = "무료배송상품"
        Me.RadioButton_Seller.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.txtDeliveryCustomer)
        Me.GroupBox2.Controls.Add(Me.txtDeliverySeller)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(14, 338)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(278, 86)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "택배비설정"
        '
        'txtDeliveryCustomer
        '
        Me.txtDeliveryCustomer.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtDeliveryCustomer.Location = New System.Drawing.Point(148, 46)
        Me.txtDeliveryCustomer.Name = "txtDeliveryCustomer"
        Me.txtDeliveryCustomer.Size = New System.Drawing.Size(100, 26)
        Me.txtDeliveryCustomer.TabIndex = 1
        Me.txtDeliveryCustomer.Text = "2500"
        Me.txtDeliveryCustomer.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDeliverySeller
        '
        Me.txtDeliverySeller.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtDeliverySeller.Location = New System.Drawing.Point(148, 16)
        Me.txtDeliverySeller.Name = "txtDeliverySeller"
        Me.txtDeliverySeller.Size = New System.Drawing.Size(100, 26)
        Me.txtDeliverySeller.TabIndex = 0
        Me.txtDeliverySeller.Text = "1800"
        Me.txtDeliverySeller.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(30, 54)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(86, 11)
        Me.Label7.TabIndex = 3
        Me.Label7.Text = "고객지불 택배비"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(41, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(75, 11)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "판매자 택배비"
        '
        'chkWindowForm
        '
        Me.chkWindowForm.AutoSize = True
        Me.chkWindowForm.Location = New System.Drawing.Point(424, 501)
        Me.chkWindowForm.Name = "chkWindowForm"
        Me.chkWindowForm.Size = New System.Drawing.Size(172, 15)
        Me.chkWindowForm.TabIndex = 16
        Me.chkWindowForm.Text = "윈도우 창 항상 위에 위치하기"
        Me.chkWindowForm.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 505)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(297, 11)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "파트너스 활동을 통해 일정액의 수수료를 제공받을 수 있음"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 491)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(86, 11)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "포장비용 미포함"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 480)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(209, 11)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "부대비용계산: 수수료 + 운송비용(택배비)"
        '
        'txtBoxFee
        '
        Me.txtBoxFee.Font = New System.Drawing.Font("굴림", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.txtBoxFee.Location = New System.Drawing.Point(147, 13)
        Me.txtBoxFee.Name = "txtBoxFee"
        Me.txtBoxFee.Size = New System.Drawing.Size(100, 26)
        Me.txtBoxFee.TabIndex = 4
        Me.txtBoxFee.Text = "200"
        Me.txtBoxFee.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(40, 24)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(71, 11)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "박스포장비용"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.txtBoxFee)
        Me.GroupBox5.Location = New System.Drawing.Point(15, 427)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(276, 49)
        Me.GroupBox5.TabIndex = 27
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "포장비용"
        '
        'chkStartCoupang
        '
        Me.chkStartCoupang.AutoSize = True
        Me.chkStartCoupang.Location = New System.Drawing.Point(424, 480)
        Me.chkStartCoupang.Name = "chkStartCoupang"
        Me.chkStartCoupang.Size = New System.Drawing.Size(164, 15)
        Me.chkStartCoupang.TabIndex = 16
        Me.chkStartCoupang.Text = "시작시 쿠팡판매자센터 열기"
        Me.chkStartCoupang.UseVisualStyleBackColor = True
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(28, 544)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(250, 125)
        Me.WebBrowser1.TabIndex = 28
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.쇼핑몰바로가기ToolStripMenuItem, Me.판매자센터바로가기ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(606, 24)
        Me.MenuStrip1.TabIndex = 29
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        '쇼핑몰바로가기ToolStripMenuItem
        '
        Me.쇼핑몰바로가기ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Go_Coupang, Me.Go_Smartstore, Me.Go_11st})
        Me.쇼핑몰바로가기ToolStripMenuItem.Name = "쇼핑몰바로가기ToolStripMenuItem"
        Me.쇼핑몰바로가기ToolStripMenuItem.Size = New System.Drawing.Size(103, 20)
        Me.쇼핑몰바로가기ToolStripMenuItem.Text = "쇼핑몰바로가기"
        '
        'Go_Coupang
        '
        Me.Go_Coupang.Name = "Go_Coupang"
        Me.Go_Coupang.Size = New System.Drawing.Size(146, 22)
        Me.Go_Coupang.Text = "쿠팡"
        '
        'Go_Smartstore
        '
        Me.Go_Smartstore.Name = "Go_Smartstore"
        Me.Go_Smartstore.Size = New System.Drawing.Size(146, 22)
        Me.Go_Smartstore.Text = "스마트스토어"
        '
        'Go_11st
        '
        Me.Go_11st.Name = "Go_11st"
        Me.Go_11st.Size = New System.Drawing.Size(146, 22)
        Me.Go_11st.Text = "11번가"
        '
        '판매자센터바로가기ToolStripMenuItem
        '
        Me.판매자센터바로가기ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.쿠팡판매자센터ToolStripMenuItem, Me.스마트스토어판매자센터ToolStripMenuItem, Me.번가ToolStripMenuItem})
        Me.판매자센터바로가기ToolStripMenuItem.Name = "판매자센터바로가기ToolStripMenuItem"
        Me.판매자센터바로가기ToolStripMenuItem.Size = New System.Drawing.Size(127, 20)
        Me.판매자센터바로가기ToolStripMenuItem.Text = "판매자센터바로가기"
        '
        '쿠팡판매자센터ToolStripMenuItem
        '
        Me.쿠팡판매자센터ToolStripMenuItem.Name = "쿠팡판매자센터ToolStripMenuItem"
        Me.쿠팡판매자센터ToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.쿠팡판매자센터ToolStripMenuItem.Text = "쿠팡"
        '
        '스마트스토어판매자센터ToolStripMenuItem
        '
        Me.스마트스토어판매자센터ToolStripMenuItem.Name = "스마트스토어판매자센터ToolStripMenuItem"
        Me.스마트스토어판매자센터ToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.스마트스토어판매자센터ToolStripMenuItem.Text = "스마트스토어"
        '
        '번가ToolStripMenuItem
        '
        Me.번가ToolStripMenuItem.Name = "번가ToolStripMenuItem"
        Me.번가ToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.번가ToolStripMenuItem.Text = "11번가"
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Location = New System.Drawing.Point(284, 544)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.Size = New System.Drawing.Size(250, 125)
        Me.WebBrowser2.TabIndex = 28
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 11.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(606, 527)
        Me.Controls.Add(Me.WebBrowser2)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.chkStartCoupang)
        Me.Controls.Add(Me.chkWindowForm)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("굴림", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "마계(마진계산기) V2.0 2020.9.9"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtCommission As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents txtSellPrice As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtDeliveryCustomer As System.Windows.Forms.TextBox
    Friend WithEvents txtDeliverySeller As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chkWindowForm As System.Windows.Forms.CheckBox
    Friend WithEvents RadioButton_Customer As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_Seller As System.Windows.Forms.RadioButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtBoxFee As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents chkStartCoupang As System.Windows.Forms.CheckBox
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents 쇼핑몰바로가기ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Go_Coupang As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Go_Smartstore As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 판매자센터바로가기ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 쿠팡판매자센터ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 스마트스토어판매자센터ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 번가ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Go_11st As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser

End Class
