Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly form As New Form1

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ' Opens the main form the way the program's start does.
    Private Class StartProbe
        Inherits NewSS.My.MyApplication

        Public Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    ' Longevity in hours, on a schedule of 8 hours per day and 5 days per week.
    Private Function Calculate(life As String, down As String, downUnit As String, lead As String, leadUnit As String, Optional quantity As String = "1") As String
        form.cboHours.Text = "8"
        form.cboDays.Text = "5"
        form.txtLife.Text = life
        form.txtADT.Text = down
        form.cboADT.Text = downUnit
        form.txtLead.Text = lead
        form.cboLead.Text = leadUnit
        form.txtQ.Text = quantity
        form.btnCalculate.PerformClick()
        Return form.txtSS.Text
    End Function

    Private Shared Sub AssertDefaults(f As Form1)
        Assert.Equal({"Hours", "Hours", "Hours", "24", "7", "1"}, {f.cboLife.Text, f.cboLead.Text, f.cboADT.Text, f.cboHours.Text, f.cboDays.Text, f.txtQ.Text})
    End Sub

    <Fact>
    Public Sub StartOpensTheCalculatorWithItsDefaults()
        Dim main As Form1 = Assert.IsType(Of Form1)(New StartProbe().CreateMainForm())
        Try
            main.Show()
            Assert.Equal("Safety Stock Calculator", main.Text)
            AssertDefaults(main)
        Finally
            main.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub CalculateSuggestsTheSafetyStock()
        ' 10 days of lead time are 64 working hours, 4 longevities of 16 hours, each using 2.
        Assert.Equal("8", Calculate("16", "0", "Hours", "10", "Days", "2"))
    End Sub

    <Fact>
    Public Sub ResetRestoresEveryField()
        Calculate("16", "1", "Days", "10", "Weeks", "2")
        form.cboLife.Text = "Months"
        form.btnReset.PerformClick()
        AssertDefaults(form)
        Assert.Equal({"0", "0", "0", "0"}, {form.txtLife.Text, form.txtADT.Text, form.txtLead.Text, form.txtSS.Text})
        Assert.True(form.cboHours.Enabled AndAlso form.cboDays.Enabled)
    End Sub

    <Fact>
    Public Sub NumberFieldsTakeOnlyDigitsBackspaceAndDelete()
        Dim onKeyDown = GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        For Each box In {form.txtLife, form.txtADT, form.txtLead, form.txtQ}
            For Each key In {Keys.A, Keys.D5, Keys.NumPad5, Keys.Back, Keys.Delete}
                Dim e As New KeyEventArgs(key)
                onKeyDown.Invoke(box, {e})
                Assert.Equal(key = Keys.A, e.SuppressKeyPress)
            Next
        Next
    End Sub

    <Fact>
    Public Sub LongevityUnitLocksTheSchedule()
        form.cboHours.Text = "8"
        form.cboDays.Text = "5"
        form.cboLife.Text = "Days"
        Assert.Equal({"24", "5"}, {form.cboHours.Text, form.cboDays.Text})
        Assert.Equal({False, True}, {form.cboHours.Enabled, form.cboDays.Enabled})
        form.cboLife.Text = "Weeks"
        Assert.Equal({"24", "7"}, {form.cboHours.Text, form.cboDays.Text})
        Assert.Equal({False, False}, {form.cboHours.Enabled, form.cboDays.Enabled})
        form.cboLife.Text = "Hours"
        Assert.Equal({True, True}, {form.cboHours.Enabled, form.cboDays.Enabled})
    End Sub

    <Fact>
    Public Sub EarlyExitsCompareCalendarHours()
        ' 2 days of down time reach past 40 hours of lead time.
        Assert.Equal("0", Calculate("4", "2", "Days", "40", "Hours", "3"))
        ' 12 hours of lead time fall within one longevity of 12 hours, whatever the down time.
        Assert.Equal("3", Calculate("12", "8", "Hours", "12", "Hours", "3"))
    End Sub

    <Theory>
    <InlineData("218", "Hours", "4", "15")>
    <InlineData("291", "Hours", "10", "8")>
    <InlineData("20", "Hours", "4", "2")>
    <InlineData("5", "Days", "16", "3")>
    <InlineData("2", "Weeks", "16", "5")>
    <InlineData("1", "Months", "16", "10")>
    Public Sub LeadTimeBecomesWorkingHours(lead As String, unit As String, life As String, expected As String)
        ' 218 h: 1 week (40) + 2 days (16) + 2 h = 58. 291 h: 1 week + 5 leftover days, a full week
        ' more = 80. 20 h: a part-day capped at 8. 5 days: a full week, 40. 2 weeks: 80. 1 month: 160.
        Assert.Equal(expected, Calculate(life, "0", "Hours", lead, unit))
    End Sub

    <Fact>
    Public Sub DownTimeIsTakenOffInWorkingHours()
        ' 64 working hours less 1 day of 8 leave 56: 3.5 longevities of 16, rounded up.
        Assert.Equal("4", Calculate("16", "1", "Days", "10", "Days"))
        ' 30 h of lead time are 14 working hours; 20 h of down time leave less than nothing.
        Assert.Equal("0", Calculate("4", "20", "Hours", "30", "Hours"))
    End Sub

    <Fact>
    Public Sub BadInputShowsErrorAndBlanksReadAsZero()
        Assert.Equal("Error", Calculate("0", "0", "Hours", "10", "Hours"))
        Assert.Equal("0", Calculate("12", "", "Hours", "10", "Hours", ""))
        Assert.Equal("0", form.txtADT.Text)
    End Sub
End Class
