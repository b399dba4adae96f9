''' <summary>
''' Estimates per-unit margins for bundles of 1 to 12 units from a sale price, a commission
''' percentage, shipping fees, a box fee and a unit cost in TextBox3. Each input box, shipping radio
''' button and restore step routes into txtSellPrice_TextChanged, which recomputes the net income
''' and refills the twelve grid rows. The radio buttons choose whether the seller absorbs shipping
''' or the customer's shipping fee offsets it. Load restores the last inputs from My.Settings and
''' FormClosing stores them again. The remaining handlers keep the window on top and open web pages
''' through the shell.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Set from the saved seller delivery fee on load; the calculation reads the seller fee text
    ''' box directly.
    ''' </summary>
    Dim tempDeliveryFee As Integer '계산할때 쓰이는 임시 배송비 

    ''' <summary>
    ''' Every input but the purchase price is written back on close.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        '마지막 상태를 기억함
        My.Settings.DeliverySeller = txtDeliverySeller.Text
        My.Settings.Rate = txtCommission.Text
        My.Settings.SellPrice = txtSellPrice.Text
        My.Settings.DeliveryCustomer = txtDeliveryCustomer.Text
        ' Only the seller flag is stored, and Load derives the customer button from it.
        My.Settings.RadioButton_Seller = RadioButton_Seller.Checked
        My.Settings.BoxFee = txtBoxFee.Text
        My.Settings.chkWindowForm = chkWindowForm.Checked
        My.Settings.chkCoupangStart = chkStartCoupang.Checked
    End Sub

    Private Sub Form1_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown

        ' F1 picks customer-paid shipping and F2 seller-paid; each change raises a CheckedChanged
        ' handler that recalculates.
        Select Case e.KeyCode
            Case Keys.F1
                RadioButton_Customer.Checked = True
            Case Keys.F2
                RadioButton_Seller.Checked = True
            Case Else
        End Select
    End Sub

    Private Sub Form1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles MyBase.KeyPress
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Each text assignment raises that box's TextChanged handler, so the grid may be
        ' recalculated several times during restore.
        txtCommission.Text = My.Settings.Rate
        txtSellPrice.Text = My.Settings.SellPrice
        txtDeliveryCustomer.Text = My.Settings.DeliveryCustomer
        txtDeliverySeller.Text = My.Settings.DeliverySeller
        chkWindowForm.Checked = My.Settings.chkWindowForm
        txtBoxFee.Text = My.Settings.BoxFee
        chkStartCoupang.Checked = My.Settings.chkCoupangStart

        ' Any false value, including a first run with no saved choice, selects customer-paid
        ' shipping.
        If My.Settings.RadioButton_Seller = True Then
            RadioButton_Seller.Checked = True
        Else
            RadioButton_Customer.Checked = True
        End If

        tempDeliveryFee = Val(My.Settings.DeliverySeller)
        ' Forces one recalculation with the restored values whether or not any TextChanged fired.
        txtSellPrice_TextChanged(sender, e)


        ' Headers, widths and alignment are applied after the first recalculation, which has
        ' already sized the grid to the same 12 by 5 shape.
        DataGridView1.RowCount = 12
        DataGridView1.ColumnCount = 5

        DataGridView1.Columns(0).Name = "상품구성"
        DataGridView1.Columns(1).Name = "노마진개당매입가(원)"
        DataGridView1.Columns(2).Name = "현재판가(원)"
        DataGridView1.Columns(3).Name = "이익금(원)"
        DataGridView1.Columns(4).Name = "수익률(%)"

        DataGridView1.Columns(0).Width = 100
        DataGridView1.Columns(1).Width = 140
        DataGridView1.Columns(2).Width = 120
        DataGridView1.Columns(3).Width = 90
        DataGridView1.Columns(4).Width = 90

        DataGridView1.Columns(0).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView1.Columns(1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView1.Columns(2).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView1.Columns(3).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView1.Columns(4).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight

        ' Reapplies the restored option here because setting Checked during restore only raises
        ' CheckedChanged if the value differs from the designer default.
        If chkWindowForm.Checked Then
            Me.TopMost = True
        Else
            Me.TopMost = False
        End If

        ' Reads the saved setting, which equals the checkbox value just restored; both pages open
        ' in the default browser.
        If My.Settings.chkCoupangStart = True Then
            Process.Start("https://coupa.ng/bIpt0W")
            Process.Start("https://wing.coupang.com/login")
        End If

        WebBrowser1.Navigate("https://coupa.ng/bJw9MW")

    End Sub

    Private Sub Label1_Click(sender As Object, e As EventArgs) Handles Label1.Click

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub txtSellPrice_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSellPrice.KeyPress

        ' Both keys select customer-paid shipping; e.Handled is not set, so the letter is still
        ' typed into the price box.
        If e.KeyChar = "p"c Then
            RadioButton_Customer.Checked = True
        End If

        If e.KeyChar = "q"c Then
            RadioButton_Customer.Checked = True
        End If

    End Sub

    Private Sub txtSellPrice_TextChanged(sender As Object, e As EventArgs) Handles txtSellPrice.TextChanged

        ' sales price changed
        Dim tempNetIncomeAmount As Integer
        Dim i As Integer
        ' Re-sizing here lets the loop index rows 0 to 11 even when this runs from a TextChanged
        ' before Load has shaped the grid.
        DataGridView1.RowCount = 12
        DataGridView1.ColumnCount = 5

        ' Val yields 0 for empty or non-numeric text, and the Double result is rounded to Integer
        ' on assignment; price 10000 at 10 gives 10000 × 0.9 = 9000.
        tempNetIncomeAmount = Val(txtSellPrice.Text) * (1 - Val(txtCommission.Text) / 100)  ' 그로스 수입급 소비자판매대금(판가)-수수료

        ' Seller-paid subtracts the seller fee (9000 − 2500 = 6500); customer-paid adds the
        ' customer fee minus the seller fee (3000 − 2500 adds 500); with neither checked shipping
        ' is ignored.
        If RadioButton_Seller.Checked = True Then
            tempNetIncomeAmount = tempNetIncomeAmount - Val(txtDeliverySeller.Text)
        ElseIf RadioButton_Customer.Checked = True Then
            tempNetIncomeAmount = tempNetIncomeAmount + (Val(txtDeliveryCustomer.Text) - Val(txtDeliverySeller.Text))
        Else

        End If
        ' With a box fee of 500 the seller-paid example ends at 6000, the amount shared across a
        ' bundle.
        tempNetIncomeAmount = tempNetIncomeAmount - Val(txtBoxFee.Text) ' 순수입액

        Dim tempSingleSellPrice As Integer
        Dim tempNetNomarginProfitAmount As Integer
        Dim tempNetNomarginProfitAmountRateFin As Double

        ' Row i − 1 describes a bundle of i units sold at the single listed price.
        For i = 1 To 12

            ' When the form is not yet Created, the net amount is computed but no cell is written.
            If Me.Created Then

                DataGridView1.Rows(i - 1).Cells(0).Value = i.ToString & "개 묶음상품"
                ' Net income per unit, the unit cost at which the bundle breaks even: 6000 / 4
                ' shows 1,500.
                DataGridView1.Rows(i - 1).Cells(1).Value = Format(tempNetIncomeAmount / i, "##,###")
                tempSingleSellPrice = Val(txtSellPrice.Text)
                DataGridView1.Rows(i - 1).Cells(2).Value = Format(tempSingleSellPrice, "##,###")
                ' Profit is the net income minus i units at the TextBox3 cost: 6000 − 1000 × 4 =
                ' 2000.
                tempNetNomarginProfitAmount = tempNetIncomeAmount - (Val(TextBox3.Text) * i)
                DataGridView1.Rows(i - 1).Cells(3).Value = Format(tempNetNomarginProfitAmount, "##,###")
                ' Steps 144 to 147 give profit / (cost × i) as a percent rounded to two decimals:
                ' 2000 / 1000 × 10000 = 20000, / 4 rounds to 5000, / 100 is 50, and 50 / 100
                ' formatted "0.00%" reads 50.00%.
                tempNetNomarginProfitAmountRateFin = ((tempNetNomarginProfitAmount / Val(TextBox3.Text)) * 10000)
                tempNetNomarginProfitAmountRateFin = Math.Round(tempNetNomarginProfitAmountRateFin / i, 0)
                tempNetNomarginProfitAmountRateFin = tempNetNomarginProfitAmountRateFin / 100
                DataGridView1.Rows(i - 1).Cells(4).Value = Format(Val(tempNetNomarginProfitAmountRateFin.ToString) / 100, "0.00%")
                ' Zero margin counts as green; only a negative percent turns red.
                If tempNetNomarginProfitAmountRateFin >= 0 Then
                    DataGridView1.Rows(i - 1).Cells(4).Style.ForeColor = Color.Green
                Else
                    DataGridView1.Rows(i - 1).Cells(4).Style.ForeColor = Color.Red
                End If

            End If

        Next


    End Sub

    ''' <summary>
    ''' Commission, unit cost, both delivery fees and box fee changes all repeat the full
    ''' recalculation through txtSellPrice_TextChanged.
    ''' </summary>
    Private Sub txtCommission_TextChanged(sender As Object, e As EventArgs) Handles txtCommission.TextChanged

        txtSellPrice_TextChanged(sender, e)

    End Sub

    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs) Handles TextBox3.TextChanged
        txtSellPrice_TextChanged(sender, e)
    End Sub

    Private Sub RadioButton_Seller_CheckedChanged(sender As Object, e As EventArgs)
        If RadioButton_Customer.Checked = True Then
            RadioButton_Seller.Checked = False
        End If
        txtSellPrice_TextChanged(sender, e)
    End Sub

    Private Sub RadioButton_Customer_CheckedChanged(sender As Object, e As EventArgs)
        If RadioButton_Seller.Checked = True Then
            RadioButton_Customer.Checked = False
        End If
        txtSellPrice_TextChanged(sender, e)
    End Sub

    Private Sub txtDeliveryCustomer_TextChanged(sender As Object, e As EventArgs)
        txtSellPrice_TextChanged(sender, e)
    End Sub

    Private Sub txtDeliveryCustomer_TextChanged_1(sender As Object, e As EventArgs)
        txtSellPrice_TextChanged(sender, e)
    End Sub

    Private Sub txtDeliverySeller_TextChanged(sender As Object, e As EventArgs)
        txtSellPrice_TextChanged(sender, e)
    End Sub

    Private Sub RadioButton_Seller_CheckedChanged_1(sender As Object, e As EventArgs)
        txtSellPrice_TextChanged(sender, e)
    End Sub

    Private Sub RadioButton_Customer_CheckedChanged_1(sender As Object, e As EventArgs)
        txtSellPrice_TextChanged(sender, e)
    End Sub


    ''' <summary>
    ''' Handles both checkboxes, but TopMost follows only chkWindowForm, so toggling chkStartCoupang
    ''' just reasserts the current state; chkStartCoupang takes effect on the next load.
    ''' </summary>
    Private Sub chkWindowForm_CheckedChanged(sender As Object, e As EventArgs) Handles chkWindowForm.CheckedChanged, chkStartCoupang.CheckedChanged
        If chkWindowForm.Checked Then
            Me.TopMost = True
        Else
            Me.TopMost = False
        End If
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub PictureBox1_Click_1(sender As Object, e As EventArgs)
        Process.Start("https://coupa.ng/bIpt0W")
    End Sub

    Private Sub PictureBox2_Click_1(sender As Object, e As EventArgs)
        Process.Start("https://coupa.ng/bIpt0W")
        Process.Start("https://wing.coupang.com/login")
    End Sub

    Private Sub txtDeliverySeller_TextChanged_1(sender As Object, e As EventArgs) Handles txtDeliverySeller.TextChanged
        txtSellPrice_TextChanged(sender, e)
    End Sub

    Private Sub txtDeliveryCustomer_TextChanged_2(sender As Object, e As EventArgs) Handles txtDeliveryCustomer.TextChanged
        txtSellPrice_TextChanged(sender, e)
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opens the page in the default browser through the shell.
        Process.Start("https://maker-blog.example/169")
    End Sub

    ''' <summary>
    ''' Clears the seller button when customer is checked, then recalculates with the new shipping
    ''' mode.
    ''' </summary>
    Private Sub RadioButton_Seller_CheckedChanged_3(sender As Object, e As EventArgs) Handles RadioButton_Seller.CheckedChanged
        If RadioButton_Customer.Checked = True Then
            RadioButton_Seller.Checked = False
        End If
        txtSellPrice_TextChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Checking customer clears seller; either button's change ends in a recalculation.
    ''' </summary>
    Private Sub RadioButton_Customer_CheckedChanged_3(sender As Object, e As EventArgs) Handles RadioButton_Customer.CheckedChanged
        If RadioButton_Customer.Checked = True Then
            RadioButton_Seller.Checked = False
        End If

        txtSellPrice_TextChanged(sender, e)
    End Sub


    Private Sub GroupBox2_Enter(sender As Object, e As EventArgs) Handles GroupBox2.Enter

    End Sub

    Private Sub txtBoxFee_TextChanged(sender As Object, e As EventArgs) Handles txtBoxFee.TextChanged
        txtSellPrice_TextChanged(sender, e)
    End Sub

    ''' <summary>
    ''' Each menu item hands a fixed address to the shell, which opens it in the default browser.
    ''' </summary>
    Private Sub 쿠팡ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles Go_Coupang.Click
        Process.Start("https://coupa.ng/bJw9MW")
    End Sub

    Private Sub 스마트스토어ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles Go_Smartstore.Click
        Process.Start("https://www.naver.com/")
    End Sub

    Private Sub 번가ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles Go_11st.Click
        Process.Start("https://www.11st.co.kr/")
    End Sub

    Private Sub 쿠팡판매자센터ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 쿠팡판매자센터ToolStripMenuItem.Click
        Process.Start("https://wing.coupang.com/")
    End Sub

    Private Sub 스마트스토어판매자센터ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 스마트스토어판매자센터ToolStripMenuItem.Click
        Process.Start("https://sell.smartstore.naver.com/")
    End Sub

    Private Sub 번가ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 번가ToolStripMenuItem.Click
        Process.Start("http://soffice.11st.co.kr/view/main")
    End Sub
End Class
