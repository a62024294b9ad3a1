' The DE window's jobs, run as Driver1 joins them: the libraries loaded by CreateInstance, the
' form's default instance, its boxes and its buttons. No test closes the form or clicks Quit, since
' both end the process.
Public Class DETests

    ''' <summary>
    ''' The default DE instance is shared by every test, because xUnit builds a new DETests for each
    ''' test but My.Forms hands back the same form, so each constructor run must put back the inputs
    ''' the tests rely on.
    ''' </summary>
    Private ReadOnly Form As DE

    Public Sub New()
        ' The libraries are loaded only while GoodInstance is false, so the tests share one load;
        ' CreateInstanceLoadsBothLibraries clears the flag to force a fresh one.
        If Not Driver1.GoodInstance Then Driver1.CreateInstance()
        Form = Global.ESRDUserApp.My.MyProject.Forms.DE
        ' The form is shown so that EnteringABoxSelectsItsWholeText can move focus between its
        ' boxes, since a control that is not visible cannot take focus.
        Form.Show()
        Driver1.InitFields()
        ' An adult at a known provider, priced with no onset, outlier or other adjustment.
        Form.Prov.Text = "012345"
        Form.Age.Text = "50"
        Form.Height.Text = "170"
        Form.Weight.Text = "70"
        Form.RevCode.Text = "0821"
        Form.Sessions.Text = "13"
        Form.LineDate.Text = "3/15/2014"
        Form.ThruDate.Text = "3/31/2014"
        ' ICD version 9 makes the editor build a D record of six-character slots, in which 5780
        ' falls under MA and 4209 under MC.
        Form.ICDVersion.Text = "9"
        Form.IPDX.Text = "5780"
        Form.idx2.Text = "4209"
    End Sub

    Private Sub AssertResultsReset()
        ' Format(0, "#,###,###.00") prints no digit before the point, so a zero total shows as
        ' ".00" while the other result boxes show "0".
        Assert.Equal(".00", Form.Total.Text)
        Assert.Equal("0", Form.CFactor.Text)
        Assert.Equal("0", Form.oPPSAmt.Text)
        Assert.Equal("0", Form.oCompAmt.Text)
        Assert.Equal("0", Form.oOutlierAmt.Text)
        Assert.Equal("", Form.CBSA.Text)
        Assert.Equal("0", Form.WageIndex.Text)
    End Sub

    <Fact>
    Public Sub CreateInstanceLoadsBothLibraries()
        Driver1.GoodInstance = False
        Driver1.CreateInstance()
        Assert.True(Driver1.GoodInstance)
        Assert.Equal("NetESRDEditor.NetESRDEdit", Driver1.ESRDEdit.GetType().FullName)
        Assert.Equal("NetESRDCalc.NetESRDPay", Driver1.ESRDPay.GetType().FullName)
    End Sub

    <Fact>
    Public Sub PerformOnIcd9ShowsThePricersAnswer()
        Form.Command2.PerformClick()
        Assert.Equal("MA MC", Trim(Form.Comorbidities.Text))
        ' MA and MC carry factors 1.082 and 1.040, and the pricer keeps the larger, MA's, which is
        ' acute; the 1980 onset date lies far more than 120 days before the line date, so
        ' comorbidities count, and return code 4 is the index of "A" in its adjustments table.
        Assert.Equal("1.082", Form.CFactor.Text)
        Assert.Equal(Format(Driver1.ESRDPay.TotalPayment, "#,###,###.00"), Form.Total.Text)
        Assert.NotEqual(".00", Form.Total.Text)
        Assert.Equal("16974", Form.CBSA.Text)
        Assert.Equal("1.047", Form.WageIndex.Text)
        Assert.Equal("4", Form.FormRetCD.Text)
        ' These versions match the Version properties of the two stub libraries.
        Assert.Contains("ESRD Editor DLL: V4.6.11.1", Form.Text1.Text)
        Assert.Contains("ESRD Reimb DLL: V4.6.11.2", Form.Text1.Text)
        Assert.Contains("w/acute comorbid", Form.Text1.Text)
        ' A blank onset date is written back and sent as 1/1/1980.
        Assert.Equal("1/1/1980", Form.OnsetDate.Text)
        Assert.Equal("1/1/1980", Driver1.ESRDPay.DialysisStartDate)
    End Sub

    <Fact>
    Public Sub PerformOnIcd10ReadsTheEightCharacterCodes()
        Form.ICDVersion.Text = "0"
        ' ICD version 0 gives an E record of eight-character slots, in which K921 maps to MA and
        ' D571 to ME; ME's 1.192 beats MA's 1.082 and is chronic, so the return code is 5, the
        ' index of "C".
        Form.IPDX.Text = "K921"
        Form.idx2.Text = "D571"
        Form.Command2.PerformClick()
        Assert.Equal("MA ME", Trim(Form.Comorbidities.Text))
        Assert.Equal("5", Form.FormRetCD.Text)
    End Sub

    <Fact>
    Public Sub EditorRejectionAfterASuccessfulRunLeavesNothingOfThatRun()
        Form.Command2.PerformClick()
        ' The stub editor returns 1 only from its date checks, so this relies on a four-digit age
        ' spilling out of the three-character age field and upsetting the from and thru dates that
        ' follow it.
        Form.Age.Text = "1000"
        Form.Command2.PerformClick()
        Assert.Contains("Editor: Invalid from/thru or line item date", Form.Text1.Text)
        Assert.Equal("1", Form.FormRetCD.Text)
        AssertResultsReset()
        Assert.Equal("", Form.Comorbidities.Text)
        Assert.DoesNotContain("w/acute comorbid", Form.Text1.Text)
    End Sub

    <Fact>
    Public Sub PricerRejectionShowsItsMessage()
        ' No provider row has this number, so the stub pricer returns 90 after zeroing its outputs
        ' and before setting any of them, which is why every result box reads as reset.
        Form.Prov.Text = "999999"
        Form.Command2.PerformClick()
        Assert.Contains("Reimb: Provider number not found", Form.Text1.Text)
        Assert.Equal("", Form.FormRetCD.Text)
        AssertResultsReset()
    End Sub

    <Fact>
    Public Sub ClearEmptiesTheCaseAndItsResults()
        Form.Command2.PerformClick()
        ' Command1 clears the case: input boxes and text result boxes become empty, numeric
        ' results show 0, and the ICD version falls back to 0.
        Form.Command1.PerformClick()
        For Each box As TextBox In {Form.Prov, Form.Age, Form.Height, Form.Weight, Form.RevCode,
                                    Form.CondCode, Form.Sessions, Form.OnsetDate, Form.LineDate,
                                    Form.ThruDate, Form.OutlierAmt, Form.TDrugAmt, Form.TSuppliesAmt,
                                    Form.TCRAAmt, Form.IPDX, Form.idx2, Form.Comorbidities,
                                    Form.CBSA, Form.WageIndex, Form.FormRetCD, Form.Text1}
            Assert.Equal("", box.Text)
        Next
        For Each box As TextBox In {Form.Total, Form.CFactor, Form.oPPSAmt, Form.oCompAmt, Form.oOutlierAmt}
            Assert.Equal("0", box.Text)
        Next
        Assert.Equal("0", Form.ICDVersion.Text)
    End Sub

    <Fact>
    Public Sub EnteringABoxSelectsItsWholeText()
        For Each box As TextBox In {Form.Prov, Form.Age, Form.Height, Form.Weight, Form.RevCode,
                                    Form.CondCode, Form.Sessions, Form.OnsetDate, Form.LineDate,
                                    Form.ThruDate, Form.OutlierAmt, Form.IPDX, Form.idx2, Form.idx3,
                                    Form.idx4, Form.idx5, Form.idx6, Form.idx7, Form.idx8,
                                    Form.idx9, Form.idx0}
            box.Text = "12345"
            ' The caret sits at 1 with nothing selected, then focus leaves the box and returns to
            ' it, so only the form's handling of entry can make the selection cover all five
            ' characters.
            box.Select(1, 0)
            Form.Total.Focus()
            box.Focus()
            Assert.Equal(0, box.SelectionStart)
            Assert.Equal(5, box.SelectionLength)
        Next
    End Sub

    <Fact>
    Public Sub FormatEditorRecordsLaysOutTheCAndLRecords()
        Form.Age.Text = "7"
        Form.FormatEditorRecords()
        Assert.Equal(200, Len(Driver1.CRecord))
        Assert.Equal(200, Len(Driver1.LRecord))
        Assert.Equal("C", Left(Driver1.CRecord, 1))
        ' Age 7 is zero-padded to 007 and followed by sex M, then the from and thru dates, both
        ' written as the line date in yyyyMMdd.
        Assert.Equal("007M2014031520140315", Mid(Driver1.CRecord, 19, 20))
        ' The stub editor returns 2 unless the two characters at position 53 are "72".
        Assert.Equal("721", Mid(Driver1.CRecord, 53, 3))
        Assert.Equal("L", Left(Driver1.LRecord, 1))
        ' The line date sits at 37, where the stub editor reads it, and is followed by the first
        ' three characters of the revenue code.
        Assert.Equal("20140315082", Mid(Driver1.LRecord, 37, 11))
    End Sub

    <Theory>
    <InlineData("9", "D5780  4209  ")>
    <InlineData("", "D5780  4209  ")>
    <InlineData("0", "E5780    4209    ")>
    Public Sub FormatEditorRecordsBuildsTheChosenIcdRecord(icd As String, expected As String)
        Form.ICDVersion.Text = icd
        ' Clearing both records first keeps a record left by an earlier test from passing the
        ' check.
        Driver1.DRecord = ""
        Driver1.ERecord = ""
        Form.FormatEditorRecords()
        Dim record As String = If(Left(expected, 1) = "D", Driver1.DRecord, Driver1.ERecord)
        Assert.Equal(200, Len(record))
        ' The padding shows the slot width, six characters per diagnosis for D and eight for E,
        ' and a blank version builds the same D record as 9.
        Assert.Equal(expected, Left(record, 1) & Mid(record, 19, Len(expected) - 1))
    End Sub

    <Fact>
    Public Sub DriverGetOutputReadsTheCodesOfTheXRecordOnly()
        Dim other As String = "L".PadRight(200)
        ' The codes sit at 19, 23 and 31 with blanks between them, and MD sits at 43. The three
        ' expected codes show that blank slots are skipped and MD is not read, and ComorbCount
        ' holds the last index, 2, rather than the count.
        Driver1.DriverOutputString = other & ("X" & Space(17) & "MA  MB" & Space(6) & "MC" & Space(10) & "MD").PadRight(200)
        Form.DriverGetOutput()
        Assert.Equal({"MA", "MB", "MC"}, Driver1.Comorb)
        Assert.Equal(2, Driver1.ComorbCount)

        ' With no X record the count falls to -1 and Comorb is left holding a single Nothing.
        Driver1.DriverOutputString = other
        Form.DriverGetOutput()
        Assert.Equal(-1, Driver1.ComorbCount)
        Assert.Equal({CType(Nothing, String)}, Driver1.Comorb)
    End Sub
End Class
