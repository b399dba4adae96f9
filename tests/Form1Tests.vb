' Each test shows a Form1 as the program does and reads the bundle table that a user reads.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Each test class instance gets its own Form1, because xUnit builds a fresh instance for every
    ''' test and disposes it afterwards.
    ''' </summary>
    Private ReadOnly form As New WindowsApplication1.Form1()

    ''' <summary>
    ''' A shared constructor runs before the first instance is built, so the variable is set before
    ''' any Form1 loads its settings.
    ''' </summary>
    Shared Sub New()
        ' My.Settings is kept under XDG_DATA_HOME: a fresh folder keeps the user's own file out of the tests.
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName()))
    End Sub

    Public Sub New()
        ' Every test starts from the default settings, whatever an earlier Form1 wrote back.
        Settings.Reset()
        ' Showing the form raises its Load, so the table is filled from the settings before a test
        ' reads it.
        form.Show()
    End Sub

    Private Shared Function Settings() As Configuration.ApplicationSettingsBase
        ' The My settings class is Friend to the program's assembly, so it is reached by
        ' reflection; GetValue(Nothing) reads its shared Default property.
        Return GetType(WindowsApplication1.Form1).Assembly.GetType("WindowsApplication1.My.MySettings").GetProperty("Default").GetValue(Nothing)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function Find(Of T As Control)(name As String, Optional owner As Form = Nothing) As T
        ' Controls.Find searches nested containers and the first match is taken, so a name that is
        ' not found fails with an index error rather than returning Nothing.
        Return CType((If(owner, form)).Controls.Find(name, True)(0), T)
    End Function

    Private Function Row(bundle As Integer) As String()
        ' Bundle numbers are 1-based: bundle 1 is grid row 0.
        Dim cells = Find(Of DataGridView)("DataGridView1").Rows(bundle - 1).Cells
        ' Only the first five cells are read, as text.
        Return Enumerable.Range(0, 5).Select(Function(i) CStr(cells(i).Value)).ToArray()
    End Function

    Private Function MarginColor(bundle As Integer) As Color
        ' The sign of the margin is shown only through the fifth cell's fore colour.
        Return Find(Of DataGridView)("DataGridView1").Rows(bundle - 1).Cells(4).Style.ForeColor
    End Function

    <Fact>
    Public Sub TableAtStartFollowsTheDefaultSettings()
        Assert.Equal({"1개 묶음상품", "8,560", "12,000", "-1,440", "-14.40%"}, Row(1))
        Assert.Equal(Color.Red, MarginColor(1))
        ' Row 2's second cell is row 1's 8,560 halved, and row 12's 713 is 8,560 / 12 with the
        ' fraction dropped.
        Assert.Equal("4,280", Row(2)(1))
        Assert.Equal({"12개 묶음상품", "713", "12,000", "-111,440", "-92.87%"}, Row(12))
        Assert.Equal(Color.Red, MarginColor(12))
    End Sub

    <Fact>
    Public Sub NewPriceRecalculatesTheTable()
        Find(Of TextBox)("txtSellPrice").Text = "15000"
        Assert.Equal({"1개 묶음상품", "11,200", "15,000", "1,200", "12.00%"}, Row(1))
        ' The margin turns from red to green once it is positive.
        Assert.Equal(Color.Green, MarginColor(1))
    End Sub

    <Theory>
    <InlineData("txtCommission", "10", 1, "8,800")>
    <InlineData("TextBox3", "8000", 3, "560")>
    <InlineData("txtDeliverySeller", "2000", 1, "8,360")>
    <InlineData("txtBoxFee", "0", 1, "8,760")>
    Public Sub EachInputRecalculatesTheTable(box As String, text As String, cell As Integer, expected As String)
        ' Setting Text raises TextChanged, the same as typing, so the table is recalculated
        ' without any further call.
        Find(Of TextBox)(box).Text = text
        Assert.Equal(expected, Row(1)(cell))
    End Sub

    <Fact>
    Public Sub CustomerPaidShippingAddsBackTheFeeDifference()
        Find(Of RadioButton)("RadioButton_Customer").Checked = True
        ' With default inputs, the customer choice raises the second cell from 8,560 to 11,060,
        ' which is 2,500 more.
        Assert.Equal("11,060", Row(1)(1))
        Find(Of TextBox)("txtDeliveryCustomer").Text = "3000"
        ' Raising the customer fee to 3,000 adds another 500.
        Assert.Equal("11,560", Row(1)(1))
        Find(Of RadioButton)("RadioButton_Seller").Checked = True
        ' The two radio buttons share a container, so checking one clears the other.
        Assert.False(Find(Of RadioButton)("RadioButton_Customer").Checked)
        Assert.Equal("8,560", Row(1)(1))
    End Sub

    <Fact>
    Public Sub AlwaysOnTopBoxSetsTopMost()
        Find(Of CheckBox)("chkWindowForm").Checked = True
        Assert.True(form.TopMost)
        Find(Of CheckBox)("chkWindowForm").Checked = False
        Assert.False(form.TopMost)
    End Sub

    <Fact>
    Public Sub InputsWrittenBackOnCloseComeBackInTheNextForm()
        Find(Of TextBox)("txtCommission").Text = "10"
        Find(Of TextBox)("txtSellPrice").Text = "15000"
        Find(Of TextBox)("txtDeliverySeller").Text = "2000"
        Find(Of TextBox)("txtDeliveryCustomer").Text = "3000"
        Find(Of RadioButton)("RadioButton_Customer").Checked = True
        Find(Of TextBox)("txtBoxFee").Text = "500"
        Find(Of CheckBox)("chkWindowForm").Checked = True
        Find(Of CheckBox)("chkStartCoupang").Checked = True
        ' Close writes the inputs back to the settings; the later Dispose of a closed form is
        ' harmless.
        form.Close()
        ' The next Form1 would open the start-up pages, which Mono refuses: the setting is read here.
        Assert.True(CBool(Settings("chkCoupangStart")))
        Settings("chkCoupangStart") = False

        ' Using disposes the second form even when an assertion fails.
        Using nextForm As New WindowsApplication1.Form1()
            nextForm.Show()
            Assert.Equal("10", Find(Of TextBox)("txtCommission", nextForm).Text)
            Assert.Equal("15000", Find(Of TextBox)("txtSellPrice", nextForm).Text)
            Assert.Equal("2000", Find(Of TextBox)("txtDeliverySeller", nextForm).Text)
            Assert.Equal("3000", Find(Of TextBox)("txtDeliveryCustomer", nextForm).Text)
            Assert.True(Find(Of RadioButton)("RadioButton_Customer", nextForm).Checked)
            Assert.Equal("500", Find(Of TextBox)("txtBoxFee", nextForm).Text)
            Assert.True(nextForm.TopMost)
        End Using
    End Sub

    <Fact>
    Public Sub F1F2AndPInTheFocusedPriceBoxSwitchShipping()
        Dim price = Find(Of TextBox)("txtSellPrice")
        ' Focus is set first because the shortcuts are tested on the focused price box.
        price.Focus()
        ' &H100 is WM_KEYDOWN, carrying a virtual key code; &H102 below is WM_CHAR, carrying a
        ' character.
        Type(price, &H100, Keys.F1)
        Assert.True(Find(Of RadioButton)("RadioButton_Customer").Checked)
        Assert.Equal("11,060", Row(1)(1))
        Type(price, &H100, Keys.F2)
        Assert.True(Find(Of RadioButton)("RadioButton_Seller").Checked)
        Assert.Equal("8,560", Row(1)(1))
        Type(price, &H102, AscW("p"c))
        Assert.True(Find(Of RadioButton)("RadioButton_Customer").Checked)
    End Sub

    ' A key message handed to the box's own WndProc, as a typed key is.
    Private Shared Sub Type(box As Control, msg As Integer, key As Integer)
        Dim m = Message.Create(box.Handle, msg, New IntPtr(key), IntPtr.Zero)
        ' WndProc is Protected, so it is called by reflection; Invoke dispatches virtually, so the
        ' TextBox's own override handles the message.
        GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, New Object() {m})
    End Sub
End Class
