<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtSS = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.btnReset = New System.Windows.Forms.Button
        Me.btnCalculate = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.cboADT = New System.Windows.Forms.ComboBox
        Me.cboLead = New System.Windows.Forms.ComboBox
        Me.txtQ = New System.Windows.Forms.TextBox
        Me.txtADT = New System.Windows.Forms.TextBox
        Me.txtLead = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.cboLife = New System.Windows.Forms.ComboBox
        Me.txtLife = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblDays = New System.Windows.Forms.Label
        Me.lblWeek = New System.Windows.Forms.Label
        Me.cboHours = New System.Windows.Forms.ComboBox
        Me.lblDuom = New System.Windows.Forms.Label
        Me.cboDays = New System.Windows.Forms.ComboBox
        Me.lblWeekuom = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(30, 202)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(159, 17)
        Me.Label8.TabIndex = 36
        Me.Label8.Text = "Suggested safety stock:"
        '
        'txtSS
        '
        Me.txtSS.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSS.Location = New System.Drawing.Point(193, 199)
        Me.txtSS.Name = "txtSS"
        Me.txtSS.ReadOnly = True
        Me.txtSS.Size = New System.Drawing.Size(74, 23)
        Me.txtSS.TabIndex = 35
        Me.txtSS.TabStop = False
        Me.txtSS.Text = "0"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(29, 196)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(280, 29)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "(Each)"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnReset
        '
        Me.btnReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReset.Location = New System.Drawing.Point(13, 159)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(79, 32)
        Me.btnReset.TabIndex = 33
        Me.btnReset.TabStop = False
        Me.btnReset.Text = "RESET"
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'btnCalculate
        '
        Me.btnCalculate.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalculate.Location = New System.Drawing.Point(91, 159)
        Me.btnCalculate.Name = "btnCalculate"
        Me.btnCalculate.Size = New System.Drawing.Size(235, 32)
        Me.btnCalculate.TabIndex = 10
        Me.btnCalculate.Text = "CALCULATE"
        Me.btnCalculate.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(258, 139)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 13)
        Me.Label6.TabIndex = 31
        Me.Label6.Text = "(Each)"
        '
        'cboADT
        '
        Me.cboADT.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboADT.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboADT.FormattingEnabled = True
        Me.cboADT.Items.AddRange(New Object() {"Hours", "Days", "Weeks", "Months"})
        Me.cboADT.Location = New System.Drawing.Point(254, 75)
        Me.cboADT.Name = "cboADT"
        Me.cboADT.Size = New System.Drawing.Size(71, 24)
        Me.cboADT.TabIndex = 6
        '
        'cboLead
        '
        Me.cboLead.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLead.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLead.FormattingEnabled = True
        Me.cboLead.Items.AddRange(New Object() {"Hours", "Days", "Weeks", "Months"})
        Me.cboLead.Location = New System.Drawing.Point(254, 106)
        Me.cboLead.Name = "cboLead"
        Me.cboLead.Size = New System.Drawing.Size(71, 24)
        Me.cboLead.TabIndex = 8
        '
        'txtQ
        '
        Me.txtQ.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQ.Location = New System.Drawing.Point(218, 133)
        Me.txtQ.MaxLength = 4
        Me.txtQ.Name = "txtQ"
        Me.txtQ.Size = New System.Drawing.Size(33, 23)
        Me.txtQ.TabIndex = 9
        Me.txtQ.Text = "1"
        '
        'txtADT
        '
        Me.txtADT.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtADT.Location = New System.Drawing.Point(218, 75)
        Me.txtADT.MaxLength = 3
        Me.txtADT.Name = "txtADT"
        Me.txtADT.Size = New System.Drawing.Size(33, 23)
        Me.txtADT.TabIndex = 5
        Me.txtADT.Text = "0"
        '
        'txtLead
        '
        Me.txtLead.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLead.Location = New System.Drawing.Point(218, 106)
        Me.txtLead.MaxLength = 3
        Me.txtLead.Name = "txtLead"
        Me.txtLead.Size = New System.Drawing.Size(33, 23)
        Me.txtLead.TabIndex = 7
        Me.txtLead.Text = "0"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(14, 133)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(202, 23)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Usage Quantity:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Lavender
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(14, 72)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(313, 30)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "Acceptable Usage Down Time:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(14, 106)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(202, 23)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Lead / Rebuild Time:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cboLife
        '
        Me.cboLife.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLife.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboLife.FormattingEnabled = True
        Me.cboLife.Items.AddRange(New Object() {"Hours", "Days", "Weeks", "Months"})
        Me.cboLife.Location = New System.Drawing.Point(254, 11)
        Me.cboLife.Name = "cboLife"
        Me.cboLife.Size = New System.Drawing.Size(71, 24)
        Me.cboLife.TabIndex = 2
        Me.cboLife.Tag = ""
        '
        'txtLife
        '
        Me.txtLife.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLife.Location = New System.Drawing.Point(218, 11)
        Me.txtLife.MaxLength = 3
        Me.txtLife.Name = "txtLife"
        Me.txtLife.Size = New System.Drawing.Size(33, 23)
        Me.txtLife.TabIndex = 1
        Me.txtLife.Text = "0"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(14, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(202, 23)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "Longevity:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Lavender
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.ForeColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.Label1.Location = New System.Drawing.Point(-5, 250)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(348, 20)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "   Created By Jordan Vale                                                      Vale" & _
            "Tools.example"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblDays
        '
        Me.lblDays.BackColor = System.Drawing.Color.Lavender
        Me.lblDays.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDays.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDays.Location = New System.Drawing.Point(14, 38)
        Me.lblDays.Name = "lblDays"
        Me.lblDays.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblDays.Size = New System.Drawing.Size(146, 30)
        Me.lblDays.TabIndex = 38
        Me.lblDays.Text = "Daily Usage:"
        Me.lblDays.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblWeek
        '
        Me.lblWeek.BackColor = System.Drawing.Color.Lavender
        Me.lblWeek.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblWeek.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeek.Location = New System.Drawing.Point(162, 38)
        Me.lblWeek.Name = "lblWeek"
        Me.lblWeek.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblWeek.Size = New System.Drawing.Size(165, 30)
        Me.lblWeek.TabIndex = 40
        Me.lblWeek.Text = "Weekly Usage:"
        Me.lblWeek.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'cboHours
        '
        Me.cboHours.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboHours.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboHours.FormattingEnabled = True
        Me.cboHours.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24"})
        Me.cboHours.Location = New System.Drawing.Point(81, 41)
        Me.cboHours.Name = "cboHours"
        Me.cboHours.Size = New System.Drawing.Size(49, 24)
        Me.cboHours.TabIndex = 3
        Me.cboHours.Tag = ""
        '
        'lblDuom
        '
        Me.lblDuom.AutoSize = True
        Me.lblDuom.BackColor = System.Drawing.Color.Transparent
        Me.lblDuom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDuom.Location = New System.Drawing.Point(129, 49)
        Me.lblDuom.Name = "lblDuom"
        Me.lblDuom.Size = New System.Drawing.Size(27, 13)
        Me.lblDuom.TabIndex = 42
        Me.lblDuom.Text = "(hrs)"
        Me.lblDuom.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'cboDays
        '
        Me.cboDays.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDays.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDays.FormattingEnabled = True
        Me.cboDays.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7"})
        Me.cboDays.Location = New System.Drawing.Point(242, 41)
        Me.cboDays.Name = "cboDays"
        Me.cboDays.Size = New System.Drawing.Size(49, 24)
        Me.cboDays.TabIndex = 4
        Me.cboDays.Tag = ""
        '
        'lblWeekuom
        '
        Me.lblWeekuom.AutoSize = True
        Me.lblWeekuom.BackColor = System.Drawing.Color.Transparent
        Me.lblWeekuom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWeekuom.Location = New System.Drawing.Point(289, 49)
        Me.lblWeekuom.Name = "lblWeekuom"
        Me.lblWeekuom.Size = New System.Drawing.Size(35, 13)
        Me.lblWeekuom.TabIndex = 44
        Me.lblWeekuom.Text = "(days)"
        Me.lblWeekuom.TextAlign = System.Drawing.ContentAlignment.BottomRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(52, 112)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(28, 13)
        Me.Label9.TabIndex = 45
        Me.Label9.Text = "(CT) "
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLight
        Me.BackgroundImage = My.Resources.Resources.wBox
        Me.ClientSize = New System.Drawing.Size(339, 268)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.cboDays)
        Me.Controls.Add(Me.cboHours)
        Me.Controls.Add(Me.lblWeekuom)
        Me.Controls.Add(Me.lblDuom)
        Me.Controls.Add(Me.lblWeek)
        Me.Controls.Add(Me.lblDays)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtSS)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.btnReset)
        Me.Controls.Add(Me.btnCalculate)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cboADT)
        Me.Controls.Add(Me.cboLead)
        Me.Controls.Add(Me.txtQ)
        Me.Controls.Add(Me.txtADT)
        Me.Controls.Add(Me.txtLead)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cboLife)
        Me.Controls.Add(Me.txtLife)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Safety Stock Calculator"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtSS As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents btnCalculate As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cboADT As System.Windows.Forms.ComboBox
    Friend WithEvents cboLead As System.Windows.Forms.ComboBox
    Friend WithEvents txtQ As System.Windows.Forms.TextBox
    Friend WithEvents txtADT As System.Windows.Forms.TextBox
    Friend WithEvents txtLead As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboLife As System.Windows.Forms.ComboBox
    Friend WithEvents txtLife As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblDays As System.Windows.Forms.Label
    Friend WithEvents lblWeek As System.Windows.Forms.Label
    Friend WithEvents cboHours As System.Windows.Forms.ComboBox
    Friend WithEvents lblDuom As System.Windows.Forms.Label
    Friend WithEvents cboDays As System.Windows.Forms.ComboBox
    Friend WithEvents lblWeekuom As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label

End Class
