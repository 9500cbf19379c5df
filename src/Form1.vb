' Reads one decimal from DecimalValue when ComputeBtn is clicked and fills the result boxes with
' values computed by DecimalOps: the three logarithms, square root, arcsine, exponential, tangent,
' sine, cosine and arctangent. Each function with a limited domain is guarded by a test on the
' input, and its box shows "Cannot Compute" when the test fails.
Imports Esb.Math

Partial Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkLabel1.LinkVisited = True
        System.Diagnostics.Process.Start("http:\\www.mathlib.example")
    End Sub

    Private Sub ComputeBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComputeBtn.Click
        Dim TempDecimal As Decimal
        Dim ResultDecimal As Decimal

        ' Parse throws on empty or non-numeric text, so nothing below runs and every box keeps its
        ' old contents.
        TempDecimal = Decimal.Parse(DecimalValue.Text)

        ' Zero fails this test, so an input of 0 gives "Cannot Compute" for all three logarithms.
        If CompareOps.ValueIsPositive(TempDecimal) Then
            ResultDecimal = DecimalOps.Log(TempDecimal)
            TextBox1.Text = ResultDecimal.ToString
            ResultDecimal = DecimalOps.Log10(TempDecimal)
            TextBox2.Text = ResultDecimal.ToString
            ResultDecimal = DecimalOps.Log2(TempDecimal)
            TextBox3.Text = ResultDecimal.ToString
        Else
            TextBox1.Text = "Cannot Compute"
            TextBox2.Text = "Cannot Compute"
            TextBox3.Text = "Cannot Compute"
        End If

        ' Zero passes here, so 0 gets a square root even though it got no logarithm.
        If Not CompareOps.ValueIsNegative(TempDecimal) Then
            ResultDecimal = DecimalOps.Sqrt(TempDecimal)
            TextBox10.Text = ResultDecimal.ToString
        Else
            TextBox10.Text = "Cannot Compute"
        End If

        ' VB's And evaluates both conversions.
        If (Convert.ToDouble(TempDecimal) >= -1) And (Convert.ToDouble(TempDecimal) <= 1) Then
            ' The guard limits the input to the arcsine domain, -1 through 1 inclusive.
            ResultDecimal = DecimalOps.Asin(TempDecimal)
            TextBox8.Text = ResultDecimal.ToString
        Else
            TextBox8.Text = "Cannot Compute"
        End If

        ' The limit is ln(Decimal.MaxValue), about 66.54, so Exp runs only when its result fits in
        ' a Decimal.
        If TempDecimal < DecimalOps.Log(Decimal.MaxValue) Then
            ResultDecimal = DecimalOps.Exp(TempDecimal)
            TextBox4.Text = ResultDecimal.ToString
        Else
            TextBox4.Text = "Cannot Compute"
        End If

        ' The tangent, sine, cosine and arctangent have no guard and run for every parsed input.
        ResultDecimal = DecimalOps.Tan(TempDecimal)
        TextBox5.Text = ResultDecimal.ToString

        ResultDecimal = DecimalOps.Sin(TempDecimal)
        TextBox6.Text = ResultDecimal.ToString

        ResultDecimal = DecimalOps.Cos(TempDecimal)
        TextBox7.Text = ResultDecimal.ToString

        ResultDecimal = DecimalOps.Atan(TempDecimal)
        TextBox9.Text = ResultDecimal.ToString
    End Sub
End Class
