' A stand-in for the ESRD pricer library, which can't be had here. It prices a claim line from two
' small tables beside it, providers.csv and wageindex.csv, with the stand-in figures below, which
' are not the payment system's own. It has no licence of its own.
Public Class NetESRDPay
    Implements IDisposable

    Private Const BaseRate As Double = 273.82
    Private Const LaborShare As Double = 0.552
    Private Const TrainingAddOn As Double = 95.6
    Private Const CompositeRate As Double = 138.53
    Private Const OnsetFactor As Double = 1.327
    Private Const OnsetDays As Integer = 120
    Private Const LowVolumeFactor As Double = 1.189
    Private Const LowBmiFactor As Double = 1.017
    Private Const LowBmi As Double = 18.5
    Private Const AdultPredictedOutlier As Double = 39.62
    Private Const PediatricPredictedOutlier As Double = 23.29
    Private Const AdultFixedDollarLoss As Double = 71.76
    Private Const PediatricFixedDollarLoss As Double = 11.32
    Private Const OutlierShare As Double = 0.8
    Private Const TransitionalShare As Double = 0.65
    Private Const CoinsuranceShare As Double = 0.8

    ' The first three categories are acute, the others chronic.
    Private Shared ReadOnly ComorbidityCodes As String() = {"MA", "MB", "MC", "MD", "ME", "MF"}
    Private Shared ReadOnly ComorbidityFactors As Double() = {1.082, 1.135, 1.04, 1.095, 1.192, 1.024}

    ' Each return code's adjustments, in the order acute (A), chronic (C), onset (N), pediatric (P),
    ' outlier (O), low volume (L), training (T), low BMI (B); "-" marks a code that names none.
    Private Shared ReadOnly Adjustments As String() = {"", "-", "-", "O", "A", "C", "AO", "CO", "N",
        "NO", "L", "T", "LT", "-", "P", "PT", "PO", "POT", "AOL", "AOLT", "AL", "ALT", "AT", "COL",
        "COLT", "CL", "CLT", "CT", "OL", "OLT", "NOL", "B", "NL", "OT", "COT", "AOT"}

    Public Property ProviderNumber As String
    Public Property age As String
    Public Property height As Double
    Public Property Weight As Double
    Public Property ESRDRevenueCode As String
    Public Property ESRDConditionCode As String
    Public Property NumberOfDialysisSessions As Integer
    Public Property DialysisStartDate As String
    Public Property LineServiceDate As String
    Public Property ServiceThruDate As String
    Public Property MedicareAllowedPayment As Double
    Public Property TransitionalDrugAmount As Double
    Public Property TransitionalSuppliesAmount As Double
    Public Property CapitalRelatedAssetsTPNIESAmount As Double
    Public Property calccoinsurance As Boolean
    Public Property ComorbidityIndicators As String()

    Public Property CalcErrorsFound As Boolean
    Public Property ReturnCode As Integer
    Public Property TotalPayment As Double
    Public Property PPSComorbidityFactor As Double
    Public Property PPSBlendedPayment As Double
    Public Property CompositeRateBlendedPayment As Double
    Public Property OutlierBlendedPayment As Double
    Public Property CBSA As String
    Public Property PPSWageIndex As Double

    Public ReadOnly Property Version As String
        Get
            Return "4.6.11.2"
        End Get
    End Property

    Public Sub ESRDCalc()
        TotalPayment = 0
        PPSComorbidityFactor = 0
        PPSBlendedPayment = 0
        CompositeRateBlendedPayment = 0
        OutlierBlendedPayment = 0
        CBSA = ""
        PPSWageIndex = 0
        Try
            ReturnCode = Price()
        Catch ex As Exception
            ReturnCode = 95
        End Try
        CalcErrorsFound = ReturnCode > 50
    End Sub

    ' Sets the outputs and returns the adjustments' code, or returns an error code and sets nothing.
    Private Function Price() As Integer
        Dim providers, wageIndexes As List(Of String())
        Try
            providers = ReadTable("providers.csv")
            wageIndexes = ReadTable("wageindex.csv")
        Catch ex As Exception
            Return 100
        End Try

        Dim provider As String() = Find(providers, Trim(ProviderNumber))
        If provider Is Nothing Then Return 90
        Dim lineDate As Date = CDate(LineServiceDate)
        If provider(4) <> "" AndAlso CDate(provider(4)) <= lineDate Then Return 92
        If Array.IndexOf({"05", "40", "41"}, provider(1)) < 0 Then Return 52
        If Array.IndexOf({"0821", "0831", "0841", "0851", "0881"}, ESRDRevenueCode) < 0 Then Return 57
        If Array.IndexOf({"", "73", "74", "80"}, ESRDConditionCode) < 0 Then Return 58
        If NumberOfDialysisSessions < 1 OrElse NumberOfDialysisSessions > 31 Then Return 73
        Dim years As Integer = CInt(age)
        Dim adult As Boolean = years >= 18
        If adult Then
            If Weight <= 0 Then Return 55
            If Weight > 500 Then Return 72
            If height <= 0 Then Return 56
            If height > 300 Then Return 71
        End If
        Dim wage As String() = Find(wageIndexes, provider(2))
        If wage Is Nothing Then Return 60
        Dim wageIndex As Double = Val(wage(1))
        If wageIndex = 0 Then Return 61

        Dim acute, chronic, onset, lowVolume, lowBodyMass As Boolean
        Dim comorbidFactor As Double = 1
        Dim factor As Double
        If adult Then
            Select Case years
                Case Is < 45 : factor = 1.257
                Case Is < 60 : factor = 1.068
                Case Is < 70 : factor = 1.07
                Case Is < 80 : factor = 1.0
                Case Else : factor = 1.109
            End Select
            Dim bodySurfaceArea As Double = 0.007184 * height ^ 0.725 * Weight ^ 0.425
            factor *= 1.032 ^ ((bodySurfaceArea - 1.9) / 0.1)
            lowBodyMass = Weight / (height / 100) ^ 2 < LowBmi
            If lowBodyMass Then factor *= LowBmiFactor
            Dim daysOnDialysis As Double = (lineDate - CDate(DialysisStartDate)).TotalDays
            onset = daysOnDialysis >= 0 AndAlso daysOnDialysis < OnsetDays
            If onset Then
                factor *= OnsetFactor
            ElseIf ComorbidityIndicators IsNot Nothing Then
                For Each indicator As String In ComorbidityIndicators
                    Dim i As Integer = Array.IndexOf(ComorbidityCodes, indicator)
                    If i >= 0 AndAlso ComorbidityFactors(i) > comorbidFactor Then
                        comorbidFactor = ComorbidityFactors(i)
                        acute = i < 3
                        chronic = Not acute
                    End If
                Next
                factor *= comorbidFactor
            End If
            lowVolume = provider(3) = "Y"
            If lowVolume Then factor *= LowVolumeFactor
        Else
            factor = If(years < 13, 1.306, 1.185)
        End If

        Dim adjustment As Double = LaborShare * wageIndex + (1 - LaborShare)
        Dim training As Boolean = ESRDConditionCode = "73"
        Dim sessions As Integer = NumberOfDialysisSessions
        Dim perSession As Double = BaseRate * adjustment * factor
        If training Then perSession += TrainingAddOn * adjustment
        Dim compositeShare As Double
        Select Case lineDate.Year
            Case 2011 : compositeShare = 0.75
            Case 2012 : compositeShare = 0.5
            Case 2013 : compositeShare = 0.25
        End Select
        Dim ppsAmount As Double = perSession * sessions * (1 - compositeShare)
        Dim compositeAmount As Double = CompositeRate * adjustment * sessions * compositeShare

        Dim threshold As Double = If(adult, AdultPredictedOutlier * factor + AdultFixedDollarLoss,
                                     PediatricPredictedOutlier * factor + PediatricFixedDollarLoss)
        Dim outlierAmount As Double
        Dim outlier As Boolean = MedicareAllowedPayment / sessions > threshold
        If outlier Then outlierAmount = OutlierShare * (MedicareAllowedPayment / sessions - threshold) * sessions

        Dim total As Double = ppsAmount + compositeAmount + outlierAmount + TransitionalDrugAmount +
            TransitionalShare * (TransitionalSuppliesAmount + CapitalRelatedAssetsTPNIESAmount)
        If calccoinsurance Then total *= CoinsuranceShare

        TotalPayment = Math.Round(total, 2)
        PPSBlendedPayment = Math.Round(ppsAmount, 2)
        CompositeRateBlendedPayment = Math.Round(compositeAmount, 2)
        OutlierBlendedPayment = Math.Round(outlierAmount, 2)
        PPSComorbidityFactor = Math.Round(comorbidFactor, 4)
        CBSA = provider(2)
        PPSWageIndex = Math.Round(wageIndex, 4)

        Dim key As String = If(acute, "A", "") & If(chronic, "C", "") & If(onset, "N", "") &
            If(adult, "", "P") & If(outlier, "O", "") & If(lowVolume, "L", "") &
            If(training, "T", "") & If(lowBodyMass, "B", "")
        Dim code As Integer = Array.IndexOf(Adjustments, key)
        Return If(code < 0, 1, code)
    End Function

    ' The rows of a table beside this library, less its heading line.
    Private Shared Function ReadTable(name As String) As List(Of String())
        Dim rows As New List(Of String())
        For Each line As String In IO.File.ReadAllLines(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, name)).Skip(1)
            rows.Add(line.Split(","c))
        Next
        Return rows
    End Function

    Private Shared Function Find(rows As List(Of String()), key As String) As String()
        Return rows.FirstOrDefault(Function(row) row(0) = key)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub
End Class
