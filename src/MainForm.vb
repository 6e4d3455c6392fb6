''' <summary>
''' Runs an order entry form that validates customer and item fields, then fills the cost, tax,
''' shipping and total boxes. The compute handler calls ValidData first, which checks the fields in
''' a fixed order and stops at the first failure, focusing that field. Only when it returns True are
''' price and quantity parsed and passed through SalesTax and ShippingHandling, which read the
''' retail, oversize, carrier and town code controls directly from the form. ShippingHandling
''' re-parses the quantity text itself, so it depends on ValidData having passed. The new order
''' handler restores blank fields and default options, and exit closes the form only after the user
''' confirms.
''' </summary>
Public Class MainForm
    ' exit button click
    Private Sub ExitButton_Click(ByVal sender As System.Object, _
                                 ByVal e As System.EventArgs) _
                                 Handles ExitButton.Click
        ' confirm that the user wishes to close the application
        Dim answer As DialogResult

        ' MessageBox.Show blocks until the user picks Yes or No, and only Yes closes the form, so
        ' No leaves every entry as it was.
        answer = MessageBox.Show("Do you wish to exit the application?",
                                 "Exit Application",
                                 MessageBoxButtons.YesNo,
                                 MessageBoxIcon.Question)

        If answer = System.Windows.Forms.DialogResult.Yes Then Me.Close()

    End Sub

    ' customer id mask input rejected event
    Private Sub CustomerIDMaskedTextBox_MaskInputRejected _
        (ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) _
        Handles CustomerIDMaskedTextBox.MaskInputRejected
        ' focus the customer id if an error occurs
        Me.CustomerIDMaskedTextBox.Focus()
    End Sub

    ' new order button click
    Private Sub NewOrderButton_Click(ByVal sender As System.Object, _
                                     ByVal e As System.EventArgs) _
                                     Handles NewOrderButton.Click
        ' clear textboxes
        CustomerIDMaskedTextBox.Clear()
        NameTextBox.Clear()
        StateTextBox.Clear()
        PartNoTextBox.Clear()
        DescriptionTextBox.Clear()
        PriceTextBox.Clear()
        QuantityTextBox.Clear()
        CostTextBox.Clear()
        TaxTextBox.Clear()
        ShippingTextBox.Clear()
        TotalTextBox.Clear()


        ' set default values for checkboxes and radiobuttons
        RetailCheckBox.Checked = True
        ' Retail is on by default, so tax applies unless it is unchecked. UPS is not tested by
        ' name in ShippingHandling, so it takes the Else rates there: 12 per unit when oversize, 7
        ' otherwise.
        OversizeCheckBox.Checked = False
        UPSRadioButton.Checked = True

        ' set focus to customer id mask
        CustomerIDMaskedTextBox.Focus()

    End Sub

    ' compute button click
    Private Sub ComputeButton_Click(ByVal sender As System.Object, _
                                    ByVal e As System.EventArgs) _
                                    Handles ComputeButton.Click
        ' make sure data is valid prior to processing
        Try
            ' On False, ValidData has already shown its own message and focused the field, so
            ' nothing else happens here and any earlier results stay in the output boxes.
            If (ValidData()) Then
                ' declare local variables 
                Dim PriceDecimal As Decimal
                Dim QuantityInteger As Integer
                Dim SubtotalDecimal, SalesTaxDecimal As Decimal
                Dim ShippingHandlingDecimal, TotalDecimal As Decimal

                ' convert price and quantity to numeric values
                PriceDecimal = Decimal.Parse(PriceTextBox.Text)
                QuantityInteger = Integer.Parse(QuantityTextBox.Text)

                ' calculate subtotal, sales tax, shipping, & total
                SubtotalDecimal = PriceDecimal * QuantityInteger
                SalesTaxDecimal = SalesTax(SubtotalDecimal)
                ShippingHandlingDecimal = ShippingHandling()
                ' Example: price 20 and quantity 2 give a subtotal of 40, retail at KLA adds 4,
                ' and standard FedEx Ground adds 2 times 9.25 = 18.50, for a total of 62.50.
                TotalDecimal = SubtotalDecimal _
                                + SalesTaxDecimal _
                                + ShippingHandlingDecimal

                ' format output
                CostTextBox.Text = SubtotalDecimal.ToString("C")
                ' Tax and shipping use the plain "N" number format while cost and total use the
                ' "C" currency format, both following the current culture.
                TaxTextBox.Text = SalesTaxDecimal.ToString("N")
                ShippingTextBox.Text = ShippingHandlingDecimal.ToString("N")
                TotalTextBox.Text = TotalDecimal.ToString("C")

            End If
        Catch Exc As Exception
            ' Exceptions from the parses here or inside ShippingHandling end up in this message
            ' box instead of ending the program, and the output boxes are left unchanged.
            MessageBox.Show(Exc.Message, _
                           "Error", _
                           MessageBoxButtons.OK, _
                           MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' One If/ElseIf chain reports only the first field that fails, in the order ID, name, town
    ''' code, part, description, price, quantity. It returns True only when every check passes.
    ''' </summary>
    Private Function ValidData() As Boolean
        ' validate the data and display error messages
        Dim ErrorMessage As String
        Dim IsValid As Boolean

        IsValid = False

        ' customer id is required and must be exactly 9 digits
        If Not CustomerIDMaskedTextBox.MaskCompleted Then
            ' MaskCompleted is true only when every required mask position is filled, so a partly
            ' typed ID stops validation here.
            MessageBox.Show("Customer SSN is not complete",
                            "Customer SNN Error",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
            With CustomerIDMaskedTextBox
                .Focus()
                .SelectAll()
            End With

            ' name is required
        ElseIf NameTextBox.Text.Trim = String.Empty Then
            ErrorMessage = "Name is required."
            MessageBox.Show(ErrorMessage, _
                            "Data Error", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Error)
            With NameTextBox
                .Focus()
                .SelectAll()
            End With

            ' town code must be exactly three characters
        ElseIf StateTextBox.Text.Trim.Length <> 3 Then
            ' Length is measured after Trim, so padding such as " KLA " still passes. SalesTax
            ' matches against the same trimmed text.
            ErrorMessage = "Town Code must be exactly three characters"
            MessageBox.Show(ErrorMessage,
                            "Data Error",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
            With StateTextBox
                .Focus()
                .SelectAll()
            End With

            ' part number is required
        ElseIf PartNoTextBox.Text.Trim = String.Empty Then
            ErrorMessage = "Part Number is required."
            MessageBox.Show(ErrorMessage,
                            "Data Error",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
            With PartNoTextBox
                .Focus()
                .SelectAll()
            End With

            ' description is required
        ElseIf DescriptionTextBox.Text.Trim = String.Empty Then
            ErrorMessage = "Description is required."
            MessageBox.Show(ErrorMessage,
                            "Data Error",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
            With DescriptionTextBox
                .Focus()
                .SelectAll()
            End With

            ' price must be numeric and greater than zero
        ElseIf Not IsNumeric(PriceTextBox.Text) Or
                    Val(PriceTextBox.Text) <= 0 Then
            ' IsNumeric rejects text that is not a number, and Val reads the numeric value, so "0"
            ' or "-5" also fails this check.
            ErrorMessage = "Price must be greater than zero"
            MessageBox.Show(ErrorMessage,
                            "Data Entry Error",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
            With PriceTextBox
                .Focus()
                .SelectAll()
            End With

            'Quantity must be greater than zero
        ElseIf Not IsNumeric(QuantityTextBox.Text) Or
                    Val(QuantityTextBox.Text) <= 0 Then
            ErrorMessage = "Quantity must be greater than zero"
            MessageBox.Show(ErrorMessage,
                            "Data Entry Error",
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
            With QuantityTextBox
                .Focus()
                .SelectAll()
            End With
        Else
            ' Reached only when none of the checks above matched.
            IsValid = True

        End If
        Return IsValid

    End Function
    ''' <summary>
    ''' Tax is computed only for retail orders, at a rate chosen by the trimmed town code. For
    ''' example, 40 at EBB gives 2, while any code not listed gives 0.
    ''' </summary>
    Private Function SalesTax(ByVal CostDecimal As Decimal) As Decimal

        If RetailCheckBox.Checked Then

            Select Case StateTextBox.Text.Trim
                Case "KLA"
                    Return 0.1D * CostDecimal

                Case "EBB"
                    Return 0.05D * CostDecimal

                Case "MBR"
                    Return 0.05D * CostDecimal

                Case Else
                    Return 0


            End Select
        Else
            Return 0

        End If

    End Function

    ''' <summary>
    ''' Computes a per-unit rate chosen by the oversize flag and the carrier, times the quantity
    ''' read again from its text box. That text must already be a valid integer, otherwise
    ''' Integer.Parse throws to the caller's Catch.
    ''' </summary>
    Private Function ShippingHandling() As Decimal

        Dim Quantity As Integer
        Quantity = Integer.Parse(QuantityTextBox.Text)
        If OversizeCheckBox.Checked Then
            If PostalAirRadioButton.Checked Then

                ' Oversize rates are 13.50, 14.25 and 17 per unit, with 12 for any other carrier.
                ' For example, 3 oversize units by FedEx Air cost 51.
                Return Quantity * 13.5D

            ElseIf FedExGroundRadioButton.Checked Then

                Return Quantity * 14.25D

            ElseIf FedExAirRadioButton.Checked Then

                Return Quantity * 17D
            Else
                Return Quantity * 12D
            End If
        Else
            ' Standard rates are 8.50, 9.25 and 12 per unit, with 7 for any other carrier. For
            ' example, 4 units by Postal Air cost 34.
            If PostalAirRadioButton.Checked Then
                Return 8.5D * Quantity

            ElseIf FedExGroundRadioButton.Checked Then
                Return 9.25D * Quantity

            ElseIf FedExAirRadioButton.Checked Then
                Return 12D * Quantity
            Else
                Return 7D * Quantity
            End If
        End If

    End Function

End Class
