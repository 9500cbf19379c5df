Imports System.Globalization
Imports System.Threading
Imports System.Windows.Forms
Imports DecimalDemo
Imports Xunit

''' <summary>
''' These tests drive Form1 through its controls by name, as a user would, and check the text that
''' lands in TextBox1 to TextBox10 after one click.
''' </summary>
Public Class Form1Tests

    ' Shows the form, enters the value and clicks Compute!.
    Private Shared Sub Compute(ByVal Form As Form1, ByVal Value As String)
        ' Parsing and output then both use "." as the decimal point, so the expected strings hold
        ' on any machine culture.
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        Form.Show()
        ' The control is looked up by name among the form's direct children, so renaming a control
        ' in the designer breaks these tests.
        Form.Controls("DecimalValue").Text = Value
        CType(Form.Controls("ComputeBtn"), Button).PerformClick()
    End Sub

    Private Shared Function Box(ByVal Form As Form1, ByVal Number As Integer) As String
        Return Form.Controls("TextBox" & Number).Text
    End Function

    <Fact>
    Public Sub ComputeFillsAllTenBoxes()
        Using Form As New Form1
            Compute(Form, "0.5")
            ' For 0.5 these are, in box order, ln, log10, log2, e^x, tan, sin, cos, asin, atan and
            ' sqrt.
            Dim Expected() As String = {"-0.693147180559945", "-0.301029995663981", "-1", "1.64872127070013", "0.54630248984379",
                                        "0.479425538604203", "0.877582561890373", "0.523598775598299", "0.463647609000806", "0.707106781186548"}
            For Number As Integer = 1 To 10
                Assert.Equal(Expected(Number - 1), Box(Form, Number))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub DomainGuardsShowCannotCompute()
        For Each Value As String In {"0", "-2"}
            Using Form As New Form1
                Compute(Form, Value)
                For Number As Integer = 1 To 3
                    Assert.Equal("Cannot Compute", Box(Form, Number))
                Next
                ' Both 0 and -2 fail the three logarithms. Only -2 fails the square root, since
                ' sqrt(0) is 0.
                Assert.Equal(If(Value = "0", "0", "Cannot Compute"), Box(Form, 10))
            End Using
        Next
        ' Each pair is an input and the expected box-8 (inverse sine) text. 1.5 lies outside [-1,
        ' 1], while the bounds 1 and -1 give plus or minus pi/2.
        For Each InverseSine As String() In {({"1.5", "Cannot Compute"}), ({"1", "1.5707963267949"}), ({"-1", "-1.5707963267949"})}
            Using Form As New Form1
                Compute(Form, InverseSine(0))
                Assert.Equal(InverseSine(1), Box(Form, 8))
            End Using
        Next
        Using Form As New Form1
            Compute(Form, "100")
            ' e^100 is about 2.7e43. That is beyond Decimal's largest value of about 7.9e28, so
            ' box 4 must report Cannot Compute.
            Assert.Equal("Cannot Compute", Box(Form, 4))
        End Using
    End Sub

    <Fact>
    Public Sub BadInputThrowsAndChangesNoBox()
        For Each Value As String In {"", "abc"}
            Using Form As New Form1
                ' The FormatException from parsing the input escapes through PerformClick to the
                ' test, rather than being shown in a box.
                Assert.Throws(Of FormatException)(Sub() Compute(Form, Value))
                For Number As Integer = 1 To 10
                    ' The assertion expects each box to still hold its own name as text, meaning
                    ' the failed parse wrote to no box.
                    Assert.Equal("TextBox" & Number, Box(Form, Number))
                Next
            End Using
        Next
    End Sub
End Class
