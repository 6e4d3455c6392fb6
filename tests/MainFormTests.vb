' Drives MainForm as the program does: New MainForm, Show, then its buttons.
Public Class MainFormTests
    Implements IDisposable

    ' The input boxes in form order, and a valid order for them.
    Private Shared ReadOnly Fields As String() = {"CustomerIDMaskedTextBox", "NameTextBox", "StateTextBox",
                                                  "PartNoTextBox", "DescriptionTextBox", "PriceTextBox", "QuantityTextBox"}
    Private Shared ReadOnly ValidOrder As String() = {"123456789", "Ann Lee", "KLA", "P-1", "Widget", "100", "2"}

    Private ReadOnly Form As MainForm

    Public Sub New()
        ' Fixing the culture makes currency and number text such as "$200.00" and "1.58" the same
        ' on any machine, so the expected strings hold.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
        Form = New MainForm()
        ' Showing the form creates its window handles, which Focus, ActiveControl and the
        ' Enter-key test depend on; xUnit builds a new instance for each test, so every test gets
        ' a fresh form.
        Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Dispose()
    End Sub

    Private Function Box(name As String) As Control
        ' Find searches nested containers too, and Single throws unless exactly one control has
        ' that name.
        Return Form.Controls.Find(name, True).Single()
    End Function

    Private Sub Fill(ParamArray values As String())
        For i = 0 To Fields.Length - 1
            ' Values are matched to Fields by index, so at least seven must be passed.
            Box(Fields(i)).Text = values(i)
        Next
    End Sub

    Private Sub Check(name As String, value As Boolean)
        ' Late binding through Object sets Checked on either a CheckBox or a RadioButton; checking
        ' a radio button clears the other buttons in its group.
        CType(Box(name), Object).Checked = value
    End Sub

    Private Function Outputs() As String()
        Return {Box("CostTextBox").Text, Box("TaxTextBox").Text, Box("ShippingTextBox").Text, Box("TotalTextBox").Text}
    End Function

    ' Runs the action and answers a message box that it opens with the named button.
    ' Returns the message box's caption, or Nothing when none opened.
    Private Function Answer(buttonText As String, action As Action) As String
        Dim caption As String = Nothing
        ' A Windows Forms timer ticks on the UI thread, and a modal message box keeps pumping
        ' messages, so Tick runs while action is still blocked inside the box.
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    ' Any open form other than the main one is taken to be the message box.
                    Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot Form)
                    If box Is Nothing Then Return
                    ' Stopping before the click keeps a later tick from answering a second box or
                    ' running again during the click.
                    timer.Stop()
                    caption = box.Text
                    box.Controls.OfType(Of Button)().Single(Function(b) b.Text = buttonText).PerformClick()
                End Sub
            timer.Start()
            action()
        End Using
        ' When the action opens no box, the timer never finds one and caption stays Nothing.
        Return caption
    End Function

    Private Function Click(buttonName As String, Optional answerWith As String = "OK") As String
        Return Answer(answerWith, Sub() CType(Box(buttonName), Button).PerformClick())
    End Function

    <Fact>
    Public Sub ComputeShowsCostTaxShippingAndTotal()
        Fill(ValidOrder)
        Assert.Null(Click("ComputeButton"))
        ' Price 100 times quantity 2 gives cost 200; retail KLA tax is 10% of that, 20; the
        ' default carrier costs 7 per unit, 14; the total is 200 + 20 + 14 = 234.
        Assert.Equal({"$200.00", "20.00", "14.00", "$234.00"}, Outputs())
    End Sub

    <Fact>
    Public Sub EnterKeyComputes()
        Fill("123456789", "Ann Lee", "EBB", "P-1", "Widget", "10.50", "3")
        Dim quantity = Box("QuantityTextBox")
        ' &H100 is the Windows key-down message, carrying Enter; PreProcessMessage runs it through
        ' the same key preprocessing the message loop would.
        Dim keyDown = Message.Create(quantity.Handle, &H100, New IntPtr(Keys.Enter), IntPtr.Zero)
        Assert.Null(Answer("OK", Sub() quantity.PreProcessMessage(keyDown)))
        ' Cost 10.50 times 3 is 31.50, EBB tax at 5% is 1.575, shown as 1.58, shipping is 3 times
        ' 7, 21, and the total is 54.08.
        Assert.Equal({"$31.50", "1.58", "21.00", "$54.08"}, Outputs())
    End Sub

    <Theory>
    <InlineData("KLA", True, "20.00")>
    <InlineData("EBB", True, "10.00")>
    <InlineData("MBR", True, "10.00")>
    <InlineData("ZZZ", True, "0.00")>
    <InlineData("KLA", False, "0.00")>
    <InlineData(" KLA ", True, "20.00")>
    Public Sub SalesTaxByTownForRetailOnly(town As String, retail As Boolean, tax As String)
        Fill("123456789", "Ann Lee", town, "P-1", "Widget", "100", "2")
        Check("RetailCheckBox", retail)
        Click("ComputeButton")
        Assert.Equal(tax, Box("TaxTextBox").Text)
    End Sub

    <Theory>
    <InlineData("UPSRadioButton", False, "21.00")>
    <InlineData("PostalAirRadioButton", False, "25.50")>
    <InlineData("FedExGroundRadioButton", False, "27.75")>
    <InlineData("FedExAirRadioButton", False, "36.00")>
    <InlineData("UPSRadioButton", True, "36.00")>
    <InlineData("PostalAirRadioButton", True, "40.50")>
    <InlineData("FedExGroundRadioButton", True, "42.75")>
    <InlineData("FedExAirRadioButton", True, "51.00")>
    Public Sub ShippingPerUnitByCarrierAndSize(carrier As String, oversize As Boolean, shipping As String)
        ' Town ZZZ carries no tax, so only the shipping box varies here.
        Fill("123456789", "Ann Lee", "ZZZ", "P-1", "Widget", "1", "3")
        Check(carrier, True)
        Check("OversizeCheckBox", oversize)
        Click("ComputeButton")
        ' With 3 units, each carrier has its own per-unit rate, from 7.00 to 12.00, and oversize
        ' adds 15.00 in every case, or 5 per unit.
        Assert.Equal(shipping, Box("ShippingTextBox").Text)
    End Sub

    ' The bad field is followed by empty ones, so only the first bad field in form order may speak.
    <Theory>
    <InlineData(0, "12345", "Customer SNN Error")>
    <InlineData(1, "  ", "Data Error")>
    <InlineData(2, "KL", "Data Error")>
    <InlineData(3, "", "Data Error")>
    <InlineData(4, "", "Data Error")>
    <InlineData(5, "0", "Data Entry Error")>
    <InlineData(6, "0", "Data Entry Error")>
    Public Sub ComputeRefusesFirstBadFieldAndKeepsOutputs(field As Integer, bad As String, caption As String)
        Fill(ValidOrder)
        ' Computing a valid order first gives non-empty outputs, so the test can show that a
        ' refused compute leaves them unchanged.
        Click("ComputeButton")
        Dim computed = Outputs()
        For i = field + 1 To Fields.Length - 1
            Box(Fields(i)).Text = ""
        Next
        Box(Fields(field)).Text = bad
        Assert.Equal(caption, Click("ComputeButton"))
        ' The refused field must also get the focus.
        Assert.Same(Box(Fields(field)), Form.ActiveControl)
        Assert.Equal(computed, Outputs())
    End Sub

    <Fact>
    Public Sub FractionalQuantityEndsInCaughtError()
        Fill(ValidOrder)
        Click("ComputeButton")
        Dim computed = Outputs()
        ' A fractional quantity is neither empty nor zero, so only the form's error handling,
        ' captioned "Error", stops it.
        Box("QuantityTextBox").Text = "2.5"
        Assert.Equal("Error", Click("ComputeButton"))
        Assert.Equal(computed, Outputs())
    End Sub

    <Fact>
    Public Sub NewOrderClearsToStartState()
        Fill(ValidOrder)
        Check("RetailCheckBox", False)
        Check("OversizeCheckBox", True)
        Check("FedExAirRadioButton", True)
        Click("ComputeButton")
        ' Moving focus away first means the check that NewOrder focuses the customer box actually
        ' proves something.
        Box("QuantityTextBox").Focus()
        Click("NewOrderButton")
        Assert.All(Fields.Concat({"CostTextBox", "TaxTextBox", "ShippingTextBox", "TotalTextBox"}),
                   Sub(name) Assert.Equal("", CType(Box(name), TextBoxBase).Text.Trim(" "c, "-"c)))
        Assert.True(CType(Box("RetailCheckBox"), CheckBox).Checked)
        Assert.False(CType(Box("OversizeCheckBox"), CheckBox).Checked)
        Assert.True(CType(Box("UPSRadioButton"), RadioButton).Checked)
        Assert.Same(Box("CustomerIDMaskedTextBox"), Form.ActiveControl)
    End Sub

    <Fact>
    Public Sub ExitClosesOnlyOnYes()
        Assert.Equal("Exit Application", Click("ExitButton", "No"))
        Assert.True(Form.Visible)
        Click("ExitButton", "Yes")
        ' Closing a form that was shown modelessly disposes it, so IsDisposed confirms the Yes
        ' answer closed it.
        Assert.True(Form.IsDisposed)
    End Sub
End Class
