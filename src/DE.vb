' Prices a single dialysis claim line entered on this form. Command2_Click drives the whole path.
' FormatEditorRecords packs the entered fields into fixed-width 200-character records for the
' ESRDEdit editor, and DriverGetOutput pulls comorbidity codes out of the editor's output. Those
' codes and the form values then go to the ESRDPay pricer, whose amounts and return codes are
' written back to the form. CRecord, DRecord or ERecord, LRecord, DriverOutputString, Comorb and
' ComorbCount are shared state between these methods, so they must run in that order. The Enter
' handlers select a box's whole text on focus, and closing the form or the quit button ends the
' program.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic

Friend Class DE

	''' <summary>
	''' Hands the clear request to InitFields and does nothing else.
	''' </summary>
	Private Sub Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command1.Click

		Call InitFields()

	End Sub

	''' <summary>
	''' Runs one complete pricing pass: validate dates, build records, run the editor, and run the
	''' pricer only if the editor accepted the claim. Then it rebuilds the message area from both
	''' return codes.
	''' </summary>
	Private Sub Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Command2.Click

		Dim TotalPayment As Double
    Dim i As Integer

		' Every output is reset first, so a run that fails validation or is rejected by the editor
		' never shows figures from the previous claim.
		TotalPayment = 0
		Total.Text = "0"
		oPPSAmt.Text = "0"
		oCompAmt.Text = "0"
		oOutlierAmt.Text = "0"
    CFactor.Text = "0"
    CBSA.Text = ""
		WageIndex.Text = "0"
    FormRetCD.Text = ""
    Comorbidities.Text = ""
		' Line and thru dates are mandatory and stop the run. A bad onset date is not an error and
		' is replaced below.
		If IsDate(LineDate.Text) = False Then
			MsgBox("Invalid Line Date - Please correct and resubmit", MsgBoxStyle.Critical, "ESRD PRICERActive.Net Enterprise")
			Exit Sub
		End If

		If IsDate(ThruDate.Text) = False Then
			MsgBox("Invalid Thru Date - Please correct and resubmit", MsgBoxStyle.Critical, "ESRD PRICERActive.Net Enterprise")
			Exit Sub
		End If

		If IsDate(OnsetDate.Text) = False Then
      ' The substitute onset date means DialysisStartDate always receives a parseable date, even
      ' when the box is blank.
      OnsetDate.Text = "1/1/1980"
    End If

    ' Must run before the record choice below, because it rebuilds the records from the current
    ' field values.
    Call FormatEditorRecords()

    ' Blank, a single space or "9" selects the D record with 6-character diagnosis slots; any
    ' other value selects the E record with 8-character slots. FormatEditorRecords uses the same
    ' test, so only the chosen record was rebuilt for this run.
    If Trim(ICDVersion.Text = "") Or ICDVersion.Text = " " Or ICDVersion.Text = "9" Then
      ESRDEdit.inputdata = CRecord & DRecord & LRecord
    Else
      ESRDEdit.inputdata = CRecord & ERecord & LRecord
    End If
    ' One line item, matching the single L record appended above.
    ESRDEdit.inputlinecount = 1

    ESRDEdit.esrdEdit

    ' A code of 0 means the editor accepted the input. Only then are its results parsed and the
    ' pricer called.
    If ESRDEdit.returncode = 0 Then
      DriverOutputString = ESRDEdit.ResultsData
      Call DriverGetOutput()
      Comorbidities.Text = ""
      ' When no comorbidity codes were found, ComorbCount is -1 and this loop does not run, so the
      ' box stays empty. Otherwise each code is followed by one space, e.g. "A1 B2 ".
      For i = 0 To ComorbCount
        Comorbidities.Text = Comorbidities.Text & Comorb(i) & Space(1)
      Next i

      ESRDPay.ProviderNumber = Prov.Text

      ESRDPay.age = Age.Text
      ' Val turns non-numeric text into 0 and reads only leading digits, so "170cm" becomes 170.
      ESRDPay.height = Val(Height.Text)
      ESRDPay.Weight = Val(Weight.Text)

      ESRDPay.ESRDRevenueCode = RevCode.Text
      ESRDPay.ESRDConditionCode = Trim(CondCode.Text)

      ESRDPay.NumberOfDialysisSessions = Val(Sessions.Text)
      ESRDPay.DialysisStartDate = OnsetDate.Text
      ESRDPay.LineServiceDate = LineDate.Text
      ESRDPay.ServiceThruDate = ThruDate.Text
      ' The allowed payment is taken from the OutlierAmt box.
      ESRDPay.MedicareAllowedPayment = Val(OutlierAmt.Text)

      ESRDPay.TransitionalDrugAmount = Val(TDrugAmt.Text)
      ESRDPay.TransitionalSuppliesAmount = Val(TSuppliesAmt.Text)
      ESRDPay.CapitalRelatedAssetsTPNIESAmount = Val(TCRAAmt.Text)

      ESRDPay.calccoinsurance = False

      ' Passes the whole array filled by DriverGetOutput, including the single empty slot left by
      ' ReDim when no codes were found.
      ESRDPay.ComorbidityIndicators = Comorb

      ESRDPay.ESRDCalc

      ' Results are copied only on a clean calculation. On errors the amounts keep the zeros set
      ' at the start and FormRetCD stays blank.
      If ESRDPay.CalcErrorsFound = False Then
        TotalPayment = ESRDPay.TotalPayment
        CFactor.Text = ESRDPay.PPSComorbidityFactor
        oPPSAmt.Text = ESRDPay.PPSBlendedPayment
        oCompAmt.Text = ESRDPay.CompositeRateBlendedPayment
        oOutlierAmt.Text = ESRDPay.OutlierBlendedPayment
        CBSA.Text = ESRDPay.CBSA
        WageIndex.Text = ESRDPay.PPSWageIndex
        FormRetCD.Text = ESRDPay.ReturnCode
      End If
    Else
      ' On rejection, the editor's code is shown in place of the pricer's.
      FormRetCD.Text = ESRDEdit.ReturnCode
    End If

    ' Digit placeholders drop leading zeros. For example, 1234.5 formats as "1,234.50", while 0
    ' formats as ".00".
    Total.Text = Format(TotalPayment, "#,###,###.00")

    ' Assigning rather than appending clears the previous run's messages.
    Text1.Text = "ESRD Editor DLL: V" & ESRDEdit.Version & vbCrLf

    If Not ESRDEdit.returncode = 0 Then
      ' Nonzero editor codes not listed here add no message line.
      Select Case ESRDEdit.returncode
        Case 1 '  Invalid from/thru or line item date
          Text1.Text = Text1.Text & "Editor: Invalid from/thru or line item date" & vbCrLf
        Case 2 '  Invalid TOB
          Text1.Text = Text1.Text & "Editor: Invalid TOB" & vbCrLf
        Case 9 ' Record Format Invalid
          Text1.Text = Text1.Text & "Editor: Record Format Error " & vbCrLf

        Case 10 ' Invalid Number of Line Items
          Text1.Text = Text1.Text & "Editor: Invalid Number of Line Items" & vbCrLf

        Case 11 ' Miscellaneous DLL Error
          Text1.Text = Text1.Text & "Editor: Miscellaneous DLL Error" & vbCrLf
          ' For the miscellaneous and SQL errors, the editor's raw ResultsData is appended as
          ' diagnostic text.
          Text1.Text = Text1.Text & vbCrLf & vbCrLf & ESRDEdit.ResultsData & vbCrLf & vbCrLf
        Case 98 ' SQL tables invalid
          Text1.Text = Text1.Text & "Editor: SQL Tables corrupted or loaded incorrectly" & vbCrLf

        Case 99 ' License expired
          Text1.Text = Text1.Text & "Editor: ESRD PRICERActive License expired" & vbCrLf

        Case 100 ' SQL data access error
          Text1.Text = Text1.Text & "Editor: SQL Data Access Error" & vbCrLf
          Text1.Text = Text1.Text & vbCrLf & vbCrLf & ESRDEdit.ResultsData & vbCrLf & vbCrLf
      End Select
    End If

    ' The pricer version is shown on every run, even when the pricer was not called.
    Text1.Text = Text1.Text & "ESRD Reimb DLL: V" & ESRDPay.Version & vbCrLf & vbCrLf

    ' Codes up to 50 label the payment adjustments that were applied. Higher codes are errors, and
    ' 95 and 100 also echo the provider number. After an editor rejection the pricer did not run and
    ' its code is the previous case's, so it is not shown.
    If ESRDEdit.returncode = 0 Then
    ' Codes 50 and below that have no case (such as 1, 2, 13 or 36 to 50) add nothing, because
    ' Case Else only reports codes above 50.
    Select Case ESRDPay.returncode
      Case Is = 3
        Text1.Text = Text1.Text & "w/ Outlier" & vbCrLf
      Case Is = 4
        Text1.Text = Text1.Text & "w/acute comorbid" & vbCrLf
      Case Is = 5
        Text1.Text = Text1.Text & "w/chronic comorbid" & vbCrLf
      Case Is = 6
        Text1.Text = Text1.Text & "w/acute comorbid, outlier" & vbCrLf
      Case Is = 7
        Text1.Text = Text1.Text & "w/chronic comorbid, outlier" & vbCrLf
      Case Is = 8
        Text1.Text = Text1.Text & "w/onset" & vbCrLf
      Case Is = 9
        Text1.Text = Text1.Text & "w/onset, outlier" & vbCrLf
      Case Is = 10
        Text1.Text = Text1.Text & "w/low volume" & vbCrLf
      Case Is = 11
        Text1.Text = Text1.Text & "w/training" & vbCrLf
      Case Is = 12
        Text1.Text = Text1.Text & "w/low volume, training" & vbCrLf
      Case Is = 14
        Text1.Text = Text1.Text & "w/pediatric" & vbCrLf
      Case Is = 15
        Text1.Text = Text1.Text & "w/pediatric, training" & vbCrLf
      Case Is = 16
        Text1.Text = Text1.Text & "w/pediatric, outlier" & vbCrLf
      Case Is = 17
        Text1.Text = Text1.Text & "w/pediatric, outlier, training" & vbCrLf
      Case Is = 18
        Text1.Text = Text1.Text & "w/acute comorbid, outlier, low volume" & vbCrLf
      Case Is = 19
        Text1.Text = Text1.Text & "w/acute comorbid, outlier, low volume, training" & vbCrLf

      Case Is = 20
        Text1.Text = Text1.Text & "w/acute comorbid, low volume" & vbCrLf
      Case Is = 21
        Text1.Text = Text1.Text & "w/acute comorbid, low volume, training" & vbCrLf
      Case Is = 22
        Text1.Text = Text1.Text & "w/acute comorbid, training" & vbCrLf
      Case Is = 23
        Text1.Text = Text1.Text & "w/chronic comorbid, outlier, low volume" & vbCrLf
      Case Is = 24
        Text1.Text = Text1.Text & "w/chronic comorbid, outlier, low volume, training" & vbCrLf

      Case Is = 25
        Text1.Text = Text1.Text & "w/chronic comorbid, low volume" & vbCrLf
      Case Is = 26
        Text1.Text = Text1.Text & "w/chronic comorbid, low volume, training" & vbCrLf
      Case Is = 27
        Text1.Text = Text1.Text & "w/chronic comorbid, training" & vbCrLf
      Case Is = 28
        Text1.Text = Text1.Text & "w/outlier, low volume" & vbCrLf
      Case Is = 29
        Text1.Text = Text1.Text & "w/outlier, low volume, training" & vbCrLf
      Case Is = 30
        Text1.Text = Text1.Text & "w/onset, outlier, low volume" & vbCrLf
      Case Is = 31
        Text1.Text = Text1.Text & "w/low BMI" & vbCrLf
      Case Is = 32
        Text1.Text = Text1.Text & "low volume, onset" & vbCrLf
      Case Is = 33
        Text1.Text = Text1.Text & "outlier, training" & vbCrLf
      Case Is = 34
        Text1.Text = Text1.Text & "outlier, training, chronic comorbid" & vbCrLf

      Case Is = 35
        Text1.Text = Text1.Text & "outlier, training, acute comorbid" & vbCrLf

      ' 52 and the cases that follow are pricer errors, each with a fixed message.
      Case 52
        Text1.Text = Text1.Text & "Reimb: Provider type not = 05, 40, 41" & vbCrLf
      Case Is = 55 ' Invalid Pt Wt
        Text1.Text = Text1.Text & "Reimb: Invalid patient weight" & vbCrLf

      Case Is = 56 ' Invalid Pt Ht
        Text1.Text = Text1.Text & "Reimb: Invalid patient height" & vbCrLf

      Case Is = 57 ' invalid rev code
        Text1.Text = Text1.Text & "Reimb: ESRD revenue code invalid" & vbCrLf

      Case Is = 58 ' invalid cond code
        Text1.Text = Text1.Text & "Reimb: ESRD condition code invalid" & vbCrLf

      Case Is = 60 ' Wage ind not located
        Text1.Text = Text1.Text & "Reimb: Wage index not located" & vbCrLf

      Case Is = 61 ' Wage ind invalid
        Text1.Text = Text1.Text & "Reimb: Wage index = 0" & vbCrLf

      Case Is = 71 'Exceeds maximum height allowance
        Text1.Text = Text1.Text & "Reimb: Exceeds maximum height allowance" & vbCrLf

      Case Is = 72 ' Exceeds maximum weight allowance
        Text1.Text = Text1.Text & "Reimb: Exceeds maximum weight allowance" & vbCrLf

      Case Is = 73 'invalid number of dialysis sessions
        Text1.Text = Text1.Text & "Reimb: Invalid number of dialysis sessions" & vbCrLf

      Case 90 ' Provider number not found
        Text1.Text = Text1.Text & "Reimb: Provider number not found" & vbCrLf

      Case 92 ' Provider is terminated
        Text1.Text = Text1.Text & "Reimb: Provider is terminated" & vbCrLf

      Case 95 ' reimb dll error
        Text1.Text = Text1.Text & "Reimb: Miscellaneous DLL Error" & vbCrLf
        Text1.Text = Text1.Text & vbCrLf & vbCrLf & ESRDPay.ProviderNumber & vbCrLf & vbCrLf

      Case Is = 98 ' SQL Tables invalid
        Text1.Text = Text1.Text & "Reimb: SQL Tables corrupted or loaded incorrectly" & vbCrLf

      Case Is = 99 ' License expired
        Text1.Text = Text1.Text & "Reimb: ESRD PRICERActive License expired" & vbCrLf

      Case Is = 100 'SQL Data Access Error
        Text1.Text = Text1.Text & "Reimb: SQL Data Access Error" & vbCrLf
        Text1.Text = Text1.Text & vbCrLf & vbCrLf & ESRDPay.ProviderNumber & vbCrLf & vbCrLf

      ' Any unlisted code above 50 is shown as its raw number. For example, 53 produces "Reimb:
      ' Error ReturnCode: 53".
      Case Else
        If ESRDPay.returncode > 50 Then ' Other Error
          Text1.Text = Text1.Text & "Reimb: Error ReturnCode: " & ESRDPay.returncode & vbCrLf
        End If

    End Select
    End If
    ' Repaints the form so all updated boxes show at once before the handler returns.
    Me.Refresh()

  End Sub
	      ''' <summary>
	      ''' Splits DriverOutputString into consecutive 200-character records and looks only at
	      ''' those starting with "X". Each X record carries two 12-character fields, columns 19–30
	      ''' and 31–42. Each field holds six 2-character comorbidity slots, and every non-blank
	      ''' slot is appended to Comorb in order. Codes accumulate across all X records.
	      ''' </summary>
	      Sub DriverGetOutput()
    Dim rcount, b1, b2 As Integer
    Dim breakstring, substr, v1, p As String

		' The Double quotient is converted to Integer with rounding. For example, 400 characters
		' gives 2 records, and 300 gives 1.5, which rounds to 2, so the second record is the
		' trailing 100 characters.
		rcount = Len(DriverOutputString) / 200

		' Get Comorbidity indicator values from Output

		ComorbCount = -1
    ReDim Comorb(0)

		For b1 = 1 To rcount
			' Record b1 starts at character (b1 - 1) * 200 + 1. For example, b1 = 2 starts at
			' character 201.
			breakstring = Mid(DriverOutputString, ((b1 - 1) * 200) + 1, 200)

			v1 = VB.Left(breakstring, 1)

			Select Case v1
				Case "X"
					XRecord = breakstring

					' The first slot group occupies columns 19 through 30 of the X record.
					substr = Mid(XRecord, 19, 12)

          Dim substr2 As String = Mid(XRecord, 31, 12)

          For b2 = 1 To 6
            ' Slot b2 begins at offset (b2 - 1) * 2 + 1 within the 12-character slice. For
            ' example, b2 = 3 reads characters 5–6.
            p = Mid(substr, ((b2 - 1) * 2) + 1, 2)

            ' A pair of two spaces fails this string comparison and is skipped, so blank slots
            ' never become codes.
            If p > (Space(2)) Then
              ComorbCount = ComorbCount + 1
              ' The array grows by one for each code, keeping indices 0 through ComorbCount filled
              ' with no gaps.
              ReDim Preserve Comorb(ComorbCount)
              Comorb(ComorbCount) = p
            End If
          Next

          ' The second slot group, columns 31 through 42, is scanned the same way and appended
          ' after the first group's codes.
          For b2 = 1 To 6
            p = Mid(substr2, ((b2 - 1) * 2) + 1, 2)

            If p > (Space(2)) Then
              ComorbCount = ComorbCount + 1
              ReDim Preserve Comorb(ComorbCount)
              Comorb(ComorbCount) = p
            End If
          Next
        End Select
      Next
    End Sub

  ''' <summary>
  ''' Builds the 200-character fixed-width editor records from the form. One header C record, one
  ''' diagnosis record (D or E, per the ICD test) and one L line record are built. Each is padded
  ''' with spaces and then cut to exactly 200 characters.
  ''' </summary>
  Sub FormatEditorRecords()
    Dim newdate As String

    If IsDate(LineDate.Text) = True Then
      newdate = Format(CDate(LineDate.Text), "yyyyMMdd")
    Else
      ' This fixed fallback date is used only when the line date does not parse. Command2_Click
      ' rejects that case before calling here.
      newdate = Format(CDate("10/1/2014"), "yyyyMMdd")
    End If

    ' C layout: "C" and 17 spaces fill columns 1–18, then age as 3 digits at 19–21 and "M" at 22.
    ' The line date follows twice at 23–38, then 14 spaces and "721" at 53–55.
    CRecord = "C" & Space(17)
    ' Non-numeric age becomes "000", and 7 becomes "007". A four-digit age would be 4 characters
    ' wide and shift every later field by one.
    CRecord = CRecord & Format(Val(Age.Text), "000")
    CRecord = CRecord & "M"
    CRecord = CRecord & newdate & newdate & Space(14) & "721"
    ' Appending 200 spaces and taking the left 200 fixes the length, whether the built text is
    ' short or long.
    CRecord = VB.Left(CRecord & Space(200), 200)

    If Trim(ICDVersion.Text = "") Or ICDVersion.Text = " " Or ICDVersion.Text = "9" Then
      DRecord = "D" & Space(17)
      ' Each code is left-justified, padded with spaces and cut to 6 characters, so "12345678"
      ' becomes "123456". The ten slots fill columns 19 through 78.
      DRecord = DRecord & VB.Left(IPDX.Text & Space(6), 6)
      DRecord = DRecord & VB.Left(idx2.Text & Space(6), 6)
      DRecord = DRecord & VB.Left(idx3.Text & Space(6), 6)
      DRecord = DRecord & VB.Left(idx4.Text & Space(6), 6)
      DRecord = DRecord & VB.Left(idx5.Text & Space(6), 6)
      DRecord = DRecord & VB.Left(idx6.Text & Space(6), 6)
      DRecord = DRecord & VB.Left(idx7.Text & Space(6), 6)
      DRecord = DRecord & VB.Left(idx8.Text & Space(6), 6)
      DRecord = DRecord & VB.Left(idx9.Text & Space(6), 6)
      DRecord = DRecord & VB.Left(idx0.Text & Space(6), 6)
      DRecord = VB.Left(DRecord & Space(200), 200)
    Else
      ERecord = "E" & Space(17)
      ' The same ten slots at 8 characters each fill columns 19 through 98.
      ERecord = ERecord & VB.Left(IPDX.Text & Space(8), 8)
      ERecord = ERecord & VB.Left(idx2.Text & Space(8), 8)
      ERecord = ERecord & VB.Left(idx3.Text & Space(8), 8)
      ERecord = ERecord & VB.Left(idx4.Text & Space(8), 8)
      ERecord = ERecord & VB.Left(idx5.Text & Space(8), 8)
      ERecord = ERecord & VB.Left(idx6.Text & Space(8), 8)
      ERecord = ERecord & VB.Left(idx7.Text & Space(8), 8)
      ERecord = ERecord & VB.Left(idx8.Text & Space(8), 8)
      ERecord = ERecord & VB.Left(idx9.Text & Space(8), 8)
      ERecord = ERecord & VB.Left(idx0.Text & Space(8), 8)
      ERecord = VB.Left(ERecord & Space(200), 200)
    End If

    ' L layout: "L" and 17 spaces, "001" at 19–21, "90999" at 22–26 and 10 spaces at 27–36. The
    ' line date is at 37–44, the revenue code padded or cut to 3 characters at 45–47, and a fixed
    ' 18-digit string at 48–65.
    LRecord = "L" & Space(17)
    LRecord = LRecord & "001"
    LRecord = LRecord & "90999" & Space(10)
    LRecord = LRecord & newdate & VB.Left(RevCode.Text & Space(3), 3) & "000000100000000000"
    LRecord = VB.Left(LRecord & Space(200), 200)

  End Sub

	Private Sub DE_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

  End Sub

	''' <summary>
	''' End terminates the whole application, not just this form.
	''' </summary>
	Private Sub DE_FormClosed(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    End
  End Sub

	''' <summary>
	''' Selecting all text on entry lets typing replace the old value outright. Every Enter handler
	''' below follows the same pattern for its own box.
	''' </summary>
	Private Sub Prov_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)  Handles Prov.Enter
	
		Prov.SelectionStart = 0
		Prov.SelectionLength = Len(Prov.Text)
	
	End Sub
	
	Private Sub Height_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)  Handles Height.Enter
	
		Height.SelectionStart = 0
		Height.SelectionLength = Len(Height.Text)
	
	End Sub
	Private Sub Weight_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)  Handles Weight.Enter
	
		Weight.SelectionStart = 0
		Weight.SelectionLength = Len(Weight.Text)
	
	End Sub
	Private Sub RevCode_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)  Handles RevCode.Enter
	
		RevCode.SelectionStart = 0
		RevCode.SelectionLength = Len(RevCode.Text)
	
	End Sub
	Private Sub CondCode_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)  Handles CondCode.Enter
	
		CondCode.SelectionStart = 0
		CondCode.SelectionLength = Len(CondCode.Text)
	
	End Sub
	Private Sub Sessions_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)  Handles Sessions.Enter
	
		Sessions.SelectionStart = 0
		Sessions.SelectionLength = Len(Sessions.Text)
	
	End Sub
	Private Sub LineDate_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)  Handles LineDate.Enter
	
		LineDate.SelectionStart = 0
		LineDate.SelectionLength = Len(LineDate.Text)
	
	End Sub
	Private Sub OnsetDate_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OnsetDate.Enter
		OnsetDate.SelectionStart = 0
		OnsetDate.SelectionLength = Len(OnsetDate.Text)
	End Sub
	Private Sub ThruDate_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)  Handles ThruDate.Enter
	
		ThruDate.SelectionStart = 0
		ThruDate.SelectionLength = Len(ThruDate.Text)
	
	End Sub
	Private Sub OutlierAmt_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)  Handles OutlierAmt.Enter
	
		OutlierAmt.SelectionStart = 0
		OutlierAmt.SelectionLength = Len(OutlierAmt.Text)
	
	End Sub
	Private Sub Age_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs)  Handles Age.Enter
	
		Age.SelectionStart = 0
		Age.SelectionLength = Len(Age.Text)
	
	End Sub
	Private Sub IPDX_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IPDX.Enter
		IPDX.SelectionStart = 0
		IPDX.SelectionLength = Len(IPDX.Text)
	End Sub
	Private Sub idx2_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles idx2.Enter
		idx2.SelectionStart = 0
		idx2.SelectionLength = Len(idx2.Text)
	End Sub
	Private Sub idx3_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles idx3.Enter
		idx3.SelectionStart = 0
		idx3.SelectionLength = Len(idx3.Text)
	End Sub
	Private Sub idx4_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles idx4.Enter
		idx4.SelectionStart = 0
		idx4.SelectionLength = Len(idx4.Text)
	End Sub
	Private Sub idx5_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles idx5.Enter
		idx5.SelectionStart = 0
		idx5.SelectionLength = Len(idx5.Text)
	End Sub
	Private Sub idx6_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles idx6.Enter
		idx6.SelectionStart = 0
		idx6.SelectionLength = Len(idx6.Text)
	End Sub
	Private Sub idx7_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles idx7.Enter
		idx7.SelectionStart = 0
		idx7.SelectionLength = Len(idx7.Text)
	End Sub
	Private Sub idx8_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles idx8.Enter
		idx8.SelectionStart = 0
		idx8.SelectionLength = Len(idx8.Text)
	End Sub
	Private Sub idx9_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles idx9.Enter
		idx9.SelectionStart = 0
		idx9.SelectionLength = Len(idx9.Text)
	End Sub
	Private Sub idx0_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles idx0.Enter
		idx0.SelectionStart = 0
		idx0.SelectionLength = Len(idx0.Text)
	End Sub
	''' <summary>
	''' Both components are disposed only when GoodInstance is True, and then End stops the
	''' application.
	''' </summary>
	Private Sub QuitCommand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuitCommand.Click

    If GoodInstance = True Then
      ESRDEdit.Dispose()
      ESRDPay.Dispose()
    End If

    End
  End Sub
  End Class
