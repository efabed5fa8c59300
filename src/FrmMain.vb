''' <summary>
''' Converts a typed US dollar amount into pounds, pesos, Canadian dollars and yen when Calculate is
''' clicked, multiplying by fixed per-dollar rates and showing each result to two decimals.
''' </summary>
Public Class FrmMain
    Private Const GBP_PER_USD As Double = 0.670388         ' British pounds sterling
    Private Const MXN_PER_USD As Double = 12.7525          ' Mexican pesos
    Private Const CAD_PER_USD As Double = 1.05479          ' Canadian dollars
    Private Const JPY_PER_USD As Double = 89.22            ' Japanese yen

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Close()
    End Sub

    Private Sub btnCalculate_Click(sender As Object, e As EventArgs) Handles btnCalculate.Click
        Dim dblNumericValue As Double = 0
        Dim dblCalculatedValue As Double
        ' Blank input gets its own message. Any other unparsable text falls through to TryParse,
        ' and on either failure the result labels keep their previous values.
        If (txtAmericanDollars.Text = String.Empty) Then
            MessageBox.Show("Please enter a USD amount.", "Notification")
        ElseIf (Not Double.TryParse(txtAmericanDollars.Text, dblNumericValue)) Then
            MessageBox.Show("Please enter a numeric value for the USD amount.", "Notification")
        Else
            ' Each rate is foreign units per one dollar, so 100 USD gives 67.0388 pounds,
            ' displayed as "67.04".
            dblCalculatedValue = dblNumericValue * GBP_PER_USD
            lblCalculatedBritishPounds.Text = dblCalculatedValue.ToString("N2")

            dblCalculatedValue = dblNumericValue * MXN_PER_USD
            lblCalculatedMexicanPesos.Text = dblCalculatedValue.ToString("N2")

            dblCalculatedValue = dblNumericValue * CAD_PER_USD
            lblCalculatedCanadianDollars.Text = dblCalculatedValue.ToString("N2")

            dblCalculatedValue = dblNumericValue * JPY_PER_USD
            ' "N2" also adds culture group separators, so 100 USD shows "8,922.00" yen under
            ' en-US.
            lblCalculatedJapaneseYen.Text = dblCalculatedValue.ToString("N2")
        End If
    End Sub
End Class
