''' <summary>
''' Computes a suggested stock quantity from a life span, a lead time and a down time, each typed
''' with a unit and converted to hours. The calculate handler first converts them to clock hours for
''' two early exits. It then counts working hours using the hours-per-day and days-per-week combos,
''' and divides the lead time's working hours, less down time, by the life. That count of life
''' periods is multiplied by the quantity in txtQ. Key handlers limit the four text boxes to digits
''' and editing keys, and the life-unit handler locks the schedule combos for day, week or month
''' lives.
''' </summary>
Public Class Form1

    Private Sub btnCalculate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalculate.Click
        ' Any failed conversion (non-numeric combo text) or the division by a zero life below
        ' jumps to errorHandler, which shows "Error" instead of a result.
        On Error GoTo errorHandler:
            Dim myL, myQ, myLTD As Decimal
            Dim suggSS As Double
            Dim myA, myDaysPerWeek, myHoursPerDay, myLM, myLT As Integer
            ' Blank boxes are written back as 0 so the implicit string-to-number conversions below
            ' do not fail on empty text.
            If txtLife.Text = "" Then txtLife.Text = 0
            If txtLead.Text = "" Then txtLead.Text = 0
            If txtADT.Text = "" Then txtADT.Text = 0
            If txtQ.Text = "" Then txtQ.Text = 0

            myHoursPerDay = cboHours.Text
            myDaysPerWeek = cboDays.Text
            ' myL is the life in working hours: a day counts myHoursPerDay, a week myDaysPerWeek
            ' days, a month 4 weeks. For example, 2 weeks at 5 days of 8 hours gives 80.
            myL = txtLife.Text
            myLM = txtLife.Text
            If cboLife.Text = "Days" Then
            myL = myL * myHoursPerDay
            myLM = myLM * 24
            End If
            If cboLife.Text = "Weeks" Then
            myL = myL * myDaysPerWeek * myHoursPerDay
            myLM = myLM * 7 * 24
            End If
            If cboLife.Text = "Months" Then
            myL = myL * 4 * myDaysPerWeek * myHoursPerDay
            myLM = myLM * 4 * 7 * 24
            End If
            ' Lead time and down time are first taken in clock hours (24-hour days, 7-day weeks),
            ' used only by the two checks below.
            myLT = txtLead.Text
            If cboLead.Text = "Days" Then
                myLT = myLT * 24
            End If
            If cboLead.Text = "Weeks" Then
                myLT = myLT * 7 * 24
            End If
            If cboLead.Text = "Months" Then
                myLT = myLT * 4 * 7 * 24
            End If
            myA = txtADT.Text
            If cboADT.Text = "Days" Then
                myA = myA * 24
            End If
            If cboADT.Text = "Weeks" Then
                myA = myA * 7 * 24
            End If
            If cboADT.Text = "Months" Then
                myA = myA * 4 * 7 * 24
            End If

            '************Down Time >= Lead Time****************'
            If myA >= myLT Then
                txtSS.Text = 0
                Exit Sub
            End If
            '************Lead Time <= Longevity************'
            If myLT <= myL Then
                txtSS.Text = txtQ.Text
                Exit Sub
            End If


            ' myA is recomputed further down in working hours for the final subtraction.
            myA = 0
            '**************Lead Time Hours*********'
            If cboLead.Text = "Hours" Then
            Dim myLead, myDays, myHours, myWeeks, myAtoL As Integer
            myLead = txtLead.Text
            myDays = Math.Floor(myLead / 24)
            myHours = myLead - (myDays * 24)
            myWeeks = Math.Floor(myDays / 7)
            myAtoL = (myWeeks * myDaysPerWeek * myHoursPerDay)
            myDays = (myDays - (myWeeks * 7))
            If myDays >= myDaysPerWeek Then
                myAtoL = myAtoL + (myDaysPerWeek * myHoursPerDay)
                Else
                myAtoL = (myAtoL + (myDays * myHoursPerDay))
                If myHours > myHoursPerDay Then
                    myAtoL = myAtoL + myHoursPerDay
                    Else
                    myAtoL = myAtoL + myHours
                    End If
            End If
            myLTD = myAtoL
        End If

            '*********Lead Time Days*************'
            If cboLead.Text = "Days" Then
            Dim myLead, myDays, myWeeks, myAtoL As Integer
            myLead = txtLead.Text
            myDays = myLead
            myWeeks = Math.Floor(myDays / 7)
            myAtoL = (myWeeks * myDaysPerWeek * myHoursPerDay)
            myDays = (myDays - (myWeeks * 7))

            If myDays >= myDaysPerWeek Then
                myAtoL = myAtoL + (myDaysPerWeek * myHoursPerDay)
            End If
            If myDays < myDaysPerWeek Then
                myAtoL = (myAtoL + (myDays * myHoursPerDay))
            End If

            myLTD = myAtoL
        End If

            '***********Lead Time Weeks**************'
            If cboLead.Text = "Weeks" Then
            myLTD = 0
            Dim myLead As Integer
            myLead = txtLead.Text
            myLTD = (myLead * myDaysPerWeek * myHoursPerDay)
            End If

            '**********Lead Time Months**************'
            If cboLead.Text = "Months" Then
            myLTD = 0
            Dim myLead As Integer
            myLead = txtLead.Text
            myLTD = (myLead * 4 * myDaysPerWeek * myHoursPerDay)
        End If


            '***************ADT********************'
        myA = 0
        ' Down time in working hours, converted the same way as the life.
        myA = txtADT.Text
        If cboADT.Text = "Days" Then
            myA = myA * myHoursPerDay
        End If
        If cboADT.Text = "Weeks" Then
            myA = myA * myDaysPerWeek * myHoursPerDay
        End If
        If cboADT.Text = "Months" Then
            myA = myA * 4 * myDaysPerWeek * myHoursPerDay
        End If

        ' Net working hours of lead time after down time. Dividing by the life and rounding up
        ' gives whole life periods. For example, (56 - 0) / 8 = 7 periods, and with txtQ = 2 the
        ' result is 14. A zero life reaches this division only when the lead time is positive, so
        ' it raises the error path.
        myLTD = myLTD - myA
        myQ = Math.Ceiling(myLTD / myL)
        ' A down time longer than the working lead time makes the quotient negative; it is clamped
        ' to 0.
        If myQ <= 0 Then
            myQ = 0
        End If
        suggSS = myQ * txtQ.Text
        txtSS.Text = suggSS
        Exit Sub
errorHandler:
        Err.Clear()
        txtSS.Text = "Error"
    End Sub

    ''' <summary>
    ''' Restores the default units and a 24-hour, 7-day schedule, clears the inputs and sets the
    ''' quantity to 1.
    ''' </summary>
    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        cboLife.Text = "Hours"
        cboLead.Text = "Hours"
        cboADT.Text = "Hours"
        cboHours.Text = 24
        cboDays.Text = 7
        txtLife.Text = 0
        txtLead.Text = 0
        txtADT.Text = 0
        txtQ.Text = 1
        txtSS.Text = 0
    End Sub

    ''' <summary>
    ''' Same unit and schedule defaults as reset, leaving the text boxes as designed.
    ''' </summary>
    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cboLife.Text = "Hours"
        cboLead.Text = "Hours"
        cboADT.Text = "Hours"
        cboHours.Text = 24
        cboDays.Text = 7
    End Sub

    ''' <summary>
    ''' Only key values 48-57 (top-row digits), 96-105 (keypad digits), 8 (Backspace) and 46
    ''' (Delete) pass. The decimal point is suppressed, so only whole numbers can be typed. The
    ''' other three text boxes use the same list.
    ''' </summary>
    Private Sub txtLife_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtLife.KeyDown
        Dim thekeycode As String
        thekeycode = e.KeyValue
        If thekeycode <> "48" And thekeycode <> "96" And thekeycode <> "49" And thekeycode <> "97" And thekeycode <> "50" And thekeycode <> "98" _
    And thekeycode <> "51" And thekeycode <> "99" And thekeycode <> "52" And thekeycode <> "100" And thekeycode <> "53" And thekeycode <> "101" _
    And thekeycode <> "54" And thekeycode <> "102" And thekeycode <> "55" And thekeycode <> "103" And thekeycode <> "56" And thekeycode <> "104" _
    And thekeycode <> "57" And thekeycode <> "105" And thekeycode <> "8" And thekeycode <> "46" Then
            e.SuppressKeyPress = True
        End If

    End Sub

    Private Sub txtLead_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtLead.KeyDown
        Dim thekeycode As String
        thekeycode = e.KeyValue
        If thekeycode <> "48" And thekeycode <> "96" And thekeycode <> "49" And thekeycode <> "97" And thekeycode <> "50" And thekeycode <> "98" _
    And thekeycode <> "51" And thekeycode <> "99" And thekeycode <> "52" And thekeycode <> "100" And thekeycode <> "53" And thekeycode <> "101" _
    And thekeycode <> "54" And thekeycode <> "102" And thekeycode <> "55" And thekeycode <> "103" And thekeycode <> "56" And thekeycode <> "104" _
    And thekeycode <> "57" And thekeycode <> "105" And thekeycode <> "8" And thekeycode <> "46" Then
            e.SuppressKeyPress = True
        End If

    End Sub


    Private Sub txtADT_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtADT.KeyDown
        Dim thekeycode As String
        thekeycode = e.KeyValue
        If thekeycode <> "48" And thekeycode <> "96" And thekeycode <> "49" And thekeycode <> "97" And thekeycode <> "50" And thekeycode <> "98" _
      And thekeycode <> "51" And thekeycode <> "99" And thekeycode <> "52" And thekeycode <> "100" And thekeycode <> "53" And thekeycode <> "101" _
      And thekeycode <> "54" And thekeycode <> "102" And thekeycode <> "55" And thekeycode <> "103" And thekeycode <> "56" And thekeycode <> "104" _
      And thekeycode <> "57" And thekeycode <> "105" And thekeycode <> "8" And thekeycode <> "46" Then
            e.SuppressKeyPress = True
        End If

    End Sub


    Private Sub txtQ_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtQ.KeyDown
        Dim thekeycode As String
        thekeycode = e.KeyValue
        If thekeycode <> "48" And thekeycode <> "96" And thekeycode <> "49" And thekeycode <> "97" And thekeycode <> "50" And thekeycode <> "98" _
      And thekeycode <> "51" And thekeycode <> "99" And thekeycode <> "52" And thekeycode <> "100" And thekeycode <> "53" And thekeycode <> "101" _
      And thekeycode <> "54" And thekeycode <> "102" And thekeycode <> "55" And thekeycode <> "103" And thekeycode <> "56" And thekeycode <> "104" _
      And thekeycode <> "57" And thekeycode <> "105" And thekeycode <> "8" And thekeycode <> "46" Then
            e.SuppressKeyPress = True
        End If

    End Sub

    ''' <summary>
    ''' A day-based life always multiplies by 24 hours per day, and week or month lives by a full
    ''' 24/7 schedule. Those combos are therefore forced and disabled; choosing Hours re-enables
    ''' both.
    ''' </summary>
    Private Sub cboLife_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboLife.SelectedIndexChanged
        If cboLife.Text = "Hours" Then
            cboHours.Enabled = True
            cboDays.Enabled = True
        End If
        If cboLife.Text = "Days" Then
            cboDays.Enabled = True
            cboHours.Text = 24
            cboHours.Enabled = False
        End If
        If cboLife.Text = "Weeks" Or cboLife.Text = "Months" Then
            cboHours.Text = 24
            cboDays.Text = 7
            cboHours.Enabled = False
            cboDays.Enabled = False
        End If
    End Sub
End Class
