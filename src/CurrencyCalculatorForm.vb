Partial Public Class CurrencyCalculatorForm
    Public Sub New()
        ' One rate per monthly sales tier; a source currency change fills them.
        Me.commissionRates = New Decimal(4) {}
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Product selling price
    ''' </summary>
    ''' <value>Product price</value>
    Public Property Amount As Decimal
        Get
            ' Reads the control's Text rather than Value, so it reflects what is typed before the
            ' control commits it.
            Return Decimal.Parse(Me.priceNumericUpDown.Text)
        End Get
        Set(ByVal value As Decimal)
            Me.priceNumericUpDown.Text = FormatAmount(value)
        End Set
    End Property
    Private Shared Function FormatAmount(ByVal value As Decimal) As String
        Return String.Format(CharCodeConverter.អ, value)
    End Function
    Private Function ValidateAmount() As Boolean
        Dim isValid As Boolean = False
        If Decimal.Parse(Me.priceNumericUpDown.Text) = 0 Then
            Me.errorProvider.SetError(Me.priceNumericUpDown, CharCodeConverter.ឤ + Me.currencySymbol + CharCodeConverter.ឦ)
        Else
            Me.errorProvider.SetError(Me.priceNumericUpDown, "")
            isValid = True
        End If
        Return isValid
    End Function
    Private Sub CalculateButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim fees As Decimal
        If Not Me.ValidateAmount() Then
            MessageBox.Show(CharCodeConverter.ឨ, CharCodeConverter.ឪ, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            ' Fee is price times the rate for the chosen sales tier plus the currency's fixed fee,
            ' e.g. 100 at 0.034 plus 0.40 gives 3.80. A tier and a source currency must be
            ' selected first, since SelectedIndex indexes commissionRates and only a currency
            ' change fills the rates.
            fees = Me.Amount * Me.commissionRates(monthlySalesComboBox.SelectedIndex) + Me.fixedPaymentFee
            ' Conversion adds 2.5% of the price on top, e.g. 100 adds 2.50.
            If Me.includeConversionFeeCheckBox.Checked Then fees += Me.Amount * 0.025D
            ' The reduction takes off a flat 0.005, not a share of the price.
            If Me.includeReductionFeeCheckBox.Checked Then fees -= 0.005D
            Me.totalPayPalFeesCalTextBox.Text = FormatAmount(fees)
            Me.grossProfitCalTextBox.Text = FormatAmount(Me.Amount)
            Me.netProfitCalTextBox.Text = FormatAmount(Me.Amount - fees)
        End If
    End Sub
    Private Sub CloseButton_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    Private Sub SourceCurrencyComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Unchecked on every currency change so an earlier choice never carries into a currency
        ' where the box is disabled.
        Me.includeConversionFeeCheckBox.Checked = False
        If Not String.Equals(Convert.ToString(Me.sourceCurrencyComboBox.SelectedItem), CharCodeConverter.ឬ) Then
            ' Rates fall by 0.5 points per higher tier; the matched currency gets the whole table
            ' 0.5 points lower.
            Me.commissionRates(0) = 0.039D
            Me.commissionRates(1) = 0.034D
            Me.commissionRates(2) = 0.029D
            Me.commissionRates(3) = 0.024D
            Me.commissionRates(4) = 0.019D
        Else
            Me.commissionRates(0) = 0.034D
            Me.commissionRates(1) = 0.029D
            Me.commissionRates(2) = 0.024D
            Me.commissionRates(3) = 0.019D
            Me.commissionRates(4) = 0.014D
        End If
        Dim selectedCurrency As String = Convert.ToString(Me.sourceCurrencyComboBox.SelectedItem)
        Select Case selectedCurrency
            Case CharCodeConverter.ឮ
                Me.includeConversionFeeCheckBox.Enabled = False
            Case Else
                Me.includeConversionFeeCheckBox.Enabled = True
        End Select
        Select Case selectedCurrency
            Case CharCodeConverter.ឰ
                Me.includeReductionFeeCheckBox.Checked = True
            Case Else
                Me.includeReductionFeeCheckBox.Checked = False
        End Select
        Select Case selectedCurrency
            Case CharCodeConverter.ឲ
                Me.currencySymbol = "$"
                Me.fixedPaymentFee = 0.4D
            Case CharCodeConverter.ad
                Me.currencySymbol = "$"
                Me.fixedPaymentFee = 0.55D
            Case CharCodeConverter.af
                Me.currencySymbol = CharCodeConverter.an
                Me.fixedPaymentFee = 0.35D
            Case CharCodeConverter.ah
                Me.currencySymbol = CharCodeConverter.ap
                Me.fixedPaymentFee = 40D
            Case CharCodeConverter.aj
                Me.currencySymbol = CharCodeConverter.ar
                Me.fixedPaymentFee = 0.2D
            Case CharCodeConverter.al
                Me.currencySymbol = "$"
                Me.fixedPaymentFee = 0.3D
        End Select
        ' Only labels one level inside a group box and whose name contains the marker get the
        ' symbol; labels placed directly on the form are skipped.
        For Each parentControl As Control In Me.Controls
            If TypeOf parentControl Is GroupBox Then
                For Each childControl As Control In parentControl.Controls
                    If TypeOf childControl Is Label Then
                        If childControl.Name.Contains(CharCodeConverter.au) Then
                            childControl.Text = Me.currencySymbol
                        End If
                    End If
                Next
            End If
        Next
    End Sub
    Private Sub NetProfitCalTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Positive net is green, negative red, and exactly zero clears the colour.
        If Decimal.Parse(Me.netProfitCalTextBox.Text) > 0 Then
            Me.netProfitCalTextBox.BackColor = Color.LightGreen
        ElseIf Decimal.Parse(Me.netProfitCalTextBox.Text) < 0 Then
            Me.netProfitCalTextBox.BackColor = Color.Tomato
        Else
            Me.netProfitCalTextBox.BackColor = Color.Empty
        End If
    End Sub
    Private Sub PriceNumericUpDown_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        ' The event is never cancelled, so focus may leave with a zero price; only the error icon
        ' shows.
        Me.ValidateAmount()
    End Sub
End Class
