Imports System.Globalization
Imports System.Reflection
Imports System.Windows.Forms
Imports Payroll_Calculator
Imports Xunit

''' <summary>
''' Drives the payroll form end to end through its real controls, checking labels, focus and message
''' boxes instead of calling its logic directly. Most tests build and show a Form1 through Shown.
''' The startup and Exit tests start the whole application through RunProgram, so it opens and
''' closes Form1 as it would when launched. Calculate reads message boxes from a timer that fires
''' while the click handler's modal box runs its own message loop, then closes the box so the click
''' can return.
''' </summary>
Public Class Form1Tests

    ' Starts the program as its Main does, runs check once Form1 shows, and closes Form1 if
    ' it is still open two seconds later; returns whether it had to.
    Private Shared Function RunProgram(check As Action(Of Form1)) As Boolean
        ' ticks counts every tick, including ticks where Form1 is not open yet; at 100 ms, tick 20
        ' is the two-second cutoff.
        Dim ticks As Integer
        Dim leftOpen As Boolean
        Using t As New Timer With {.Interval = 100}
            ' The handler runs on the UI thread inside the loop that Run starts, so it can use the
            ' form directly; check runs only if Form1 is already open on the first tick.
            AddHandler t.Tick, Sub()
                                   ticks += 1
                                   Dim f = Application.OpenForms.OfType(Of Form1)().FirstOrDefault()
                                   If f Is Nothing Then Return
                                   If ticks = 1 Then check(f)
                                   If ticks = 20 Then leftOpen = True : f.Close()
                               End Sub
            t.Start()
            ' Run blocks until the application shuts down, so the timer is disposed only after the
            ' program ends.
            Call New Payroll_Calculator.My.MyApplication().Run(New String() {})
        End Using
        Return leftOpen
    End Function

    Private Shared Function Shown() As Form1
        ' Fixing the culture makes currency and percent text such as "$550.00" and "18.00 %"
        ' predictable for the assertions.
        CultureInfo.CurrentCulture = New CultureInfo("en-US")
        Dim f As New Form1()
        f.Show()
        Return f
    End Function

    ' Types the inputs and clicks Calculate; returns "caption: text" of the message box that
    ' opens, closing it, or Nothing when none does.
    Private Shared Function Calculate(f As Form1, hours As String, pay As String) As String
        f.TxtEmName.Text = "Ann"
        f.TxtHrsWorked.Text = hours
        f.TxtPPHrs.Text = pay
        f.BtnCalculate.Select()
        Dim box As String = Nothing
        Using t As New Timer With {.Interval = 50}
            AddHandler t.Tick, Sub()
                                   ' Any open form other than f is taken as the message box;
                                   ' stopping the timer first keeps a later tick from reading a
                                   ' closing form.
                                   Dim o = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x IsNot f)
                                   If o Is Nothing Then Return
                                   t.Stop()
                                   box = o.Text & ": " & CStr(o.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(o))
                                   o.Close()
                               End Sub
            t.Start()
            ' PerformClick runs the handler synchronously, and a modal box inside it pumps
            ' messages, which lets the timer fire before PerformClick returns.
            f.BtnCalculate.PerformClick()
        End Using
        Return box
    End Function

    <Fact>
    Public Sub StartOpensForm1WithBlankResults()
        Dim seen As String = Nothing
        RunProgram(Sub(f)
                       seen = String.Join("|", f.Text, f.LblPay.Text, f.LblRate.Text, f.LblNPay.Text, f.RdbSingRate.Checked, f.ActiveControl Is f.TxtEmName)
                       f.Close()
                   End Sub)
        Assert.Equal("PayRoll Calculator||||True|True", seen)
    End Sub

    ''' <summary>
    ''' In the first case, 40 × 10 + 10 × 15 = 550 fits time-and-a-half above 40 hours, and 550 −
    ''' 18% (99) = 451.
    ''' </summary>
    <Theory>
    <InlineData("50", "10", False, "$550.00", "18.00 %", "$451.00")>
    <InlineData("20", "12.5", True, "$250.00", "15.00 %", "$212.50")>
    <InlineData("40.5", "10", False, "$400.00", "18.00 %", "$328.00")>
    <InlineData("40", "$10", False, "$400.00", "18.00 %", "$328.00")>
    Public Sub CalculateShowsGrossTaxRateAndNet(hours As String, pay As String, family As Boolean, gross As String, rate As String, net As String)
        Using f = Shown()
            f.RbFamRate.Checked = family
            Assert.Null(Calculate(f, hours, pay))
            Assert.Equal({gross, rate, net}, {f.LblPay.Text, f.LblRate.Text, f.LblNPay.Text})
        End Using
    End Sub

    <Theory>
    <InlineData("20", "ten", "Please make a valid entry")>
    <InlineData("70", "50", "you entered70, Hours must be between 5 to 60")>
    <InlineData("20", "41", "you entered41, Pay must be between 8 and 40 dollars an hr")>
    Public Sub CalculateRejectsInputErrors(hours As String, pay As String, message As String)
        Using f = Shown()
            Assert.Equal("input error: " & message, Calculate(f, hours, pay))
            ' A rejected entry is expected to empty all three text boxes and put focus back on the
            ' name box.
            Assert.Equal("|||True", String.Join("|", f.TxtEmName.Text, f.TxtHrsWorked.Text, f.TxtPPHrs.Text, f.ActiveControl Is f.TxtEmName))
        End Using
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheForm()
        Using f = Shown()
            f.RbFamRate.Checked = True
            Calculate(f, "50", "10")
            f.BtnClear.Select()
            f.BtnClear.PerformClick()
            Assert.Equal("||||||True|True", String.Join("|", f.LblPay.Text, f.LblRate.Text, f.LblNPay.Text, f.TxtEmName.Text, f.TxtHrsWorked.Text, f.TxtPPHrs.Text, f.RdbSingRate.Checked, f.ActiveControl Is f.TxtEmName))
        End Using
    End Sub

    <Fact>
    Public Sub ExitEndsTheProgram()
        Dim form As Form1 = Nothing
        ' False means the Exit click closed Form1 before the two-second fallback; IsDisposed then
        ' shows the form was torn down rather than hidden.
        Assert.False(RunProgram(Sub(f)
                                    form = f
                                    f.BtnExit.PerformClick()
                                End Sub))
        Assert.True(form.IsDisposed)
    End Sub
End Class
