''' <summary>
''' Drives Form1 through its controls by name: it types into the amount, term and rate boxes, clicks
''' buttons with PerformClick and reads the payment box. Form tests show the form first and dispose
''' it through Using. One test closes a second open form on a timer so a prompt cannot block it, and
''' the last test runs the built executable under mono.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Searches only the form's direct child controls and returns Nothing for an unknown name, so a
    ''' renamed or nested control shows up as a null error in the test.
    ''' </summary>
    Private Shared Function Field(form As Form1, name As String) As Control
        Return form.Controls(name)
    End Function

    ''' <summary>
    ''' The cases fit a term in years paid monthly: 6% gives 0.5% a month over 60 months, or 193.33;
    ''' at zero rate 12000/12 gives 1000, shown without decimals.
    ''' </summary>
    <Theory>
    <InlineData("10000", "5", "6", "193.33")>
    <InlineData("12000", "1", "0", "1000")>
    Public Sub CalculateShowsTheMonthlyPayment(amount As String, term As String, rate As String, payment As String)
        Using form As New Form1()
            form.Show()
            Field(form, "amount").Text = amount
            Field(form, "term").Text = term
            Field(form, "rate").Text = rate
            CType(Field(form, "calculate"), Button).PerformClick()
            Assert.Equal(payment, Field(form, "payment").Text)
        End Using
    End Sub

    <Fact>
    Public Sub CalculateAsksForNumbersInsteadOfFailing()
        Using form As New Form1(), closer As New Timer With {.Interval = 500}
            form.Show()
            Dim asked As Form = Nothing
            ' PerformClick does not return until a modal dialog closes, so this tick has to fire
            ' inside the dialog's message loop; it records and closes any open form other than
            ' Form1.
            AddHandler closer.Tick, Sub()
                                        asked = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(open) open IsNot form)
                                        asked?.Close()
                                    End Sub
            Field(form, "amount").Text = "abc"
            Field(form, "term").Text = "5"
            Field(form, "rate").Text = "6"
            closer.Start()
            CType(Field(form, "calculate"), Button).PerformClick()
            Assert.NotNull(asked)
            ' Bad input must leave the payment box empty.
            Assert.Equal("", Field(form, "payment").Text)
        End Using
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheFourFields()
        Using form As New Form1()
            form.Show()
            Field(form, "amount").Text = "10000"
            Field(form, "term").Text = "5"
            Field(form, "rate").Text = "6"
            CType(Field(form, "calculate"), Button).PerformClick()
            CType(Field(form, "reset"), Button).PerformClick()
            For Each name In {"amount", "term", "rate", "payment"}
                Assert.Equal("", Field(form, name).Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ProgramStartsAndKeepsItsWindowOpen()
        ' Quoting keeps a base directory with spaces as one argument.
        Using program = Process.Start("mono", """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PPPLoanCalculator.exe") & """")
            Threading.Thread.Sleep(5000)
            Dim running = Not program.HasExited
            ' Killing before the assert means a passing run does not leave the window open.
            If running Then program.Kill()
            Assert.True(running, "the program ended at start")
        End Using
    End Sub
End Class
