''' <summary>
''' Starts the program by loading two strong-named assemblies through reflection, creating
''' late-bound objects from them into ESRDEdit and ESRDPay, and then showing DE modally. If anything
''' in that Try throws, Main instead puts an error message in DE.Text1, disables DE.Command2, clears
''' GoodInstance and shows DE again so the user can only quit. InitFields resets DE's text fields,
''' most to empty and a few to "0".
''' </summary>
Module Driver1
    Public MessageNum As String
    Public CRecord As String
    Public DRecord As String
    Public ERecord As String
    Public LRecord As String
    Public DriverOutputString As String
    Public XRecord As String
    Public Comorb() As String
    Public ComorbCount As Integer
    Public GoodInstance As Boolean
    ''' <summary>
    ''' These two are declared without a type, so they are Object and their members are resolved at
    ''' run time through late binding.
    ''' </summary>
    Public ESRDEdit
    Public ESRDPay
    Sub Main()
        Try
            CreateInstance()

            DE.Text1.Text = "Ready"
            DE.ShowDialog()
            DE.Refresh()


        Catch ex As Exception
            MessageNum = "The DLL cannot be loaded. Please click 'Quit' to close this form " + _
                                                "and end the application"

            DE.Text1.Text = MessageNum
            DE.Command2.Enabled = False
            GoodInstance = False
            ' ShowDialog cannot be called while DE is already visible, so it is hidden first.
            If DE.Visible Then DE.Hide()
            DE.ShowDialog()
        End Try
        End
    End Sub

    Sub InitFields()
        DE.Prov.Text = ""
        DE.Age.Text = ""
        DE.Height.Text = ""
        DE.Weight.Text = ""
        DE.RevCode.Text = ""
        DE.CondCode.Text = ""
        DE.Sessions.Text = ""
        DE.OnsetDate.Text = ""
        DE.LineDate.Text = ""
        DE.ThruDate.Text = ""
        DE.OutlierAmt.Text = ""
        DE.TDrugAmt.Text = ""
        DE.TSuppliesAmt.Text = ""
        DE.TCRAAmt.Text = ""
        DE.ICDVersion.Text = "0"
        DE.IPDX.Text = ""
        DE.idx2.Text = ""
        DE.idx3.Text = ""
        DE.idx4.Text = ""
        DE.idx5.Text = ""
        DE.idx6.Text = ""
        DE.idx7.Text = ""
        DE.idx8.Text = ""
        DE.idx9.Text = ""
        DE.idx0.Text = ""
        DE.Comorbidities.Text = ""
        DE.Total.Text = "0"
        DE.CFactor.Text = "0"
        DE.oPPSAmt.Text = "0"
        DE.oCompAmt.Text = "0"
        DE.oOutlierAmt.Text = "0"
        DE.CBSA.Text = ""
        DE.WageIndex.Text = ""
        DE.FormRetCD.Text = ""
        DE.Text1.Text = ""

    End Sub

    ''' <summary>
    ''' Assembly.Load with a full display name resolves only an assembly that matches its name,
    ''' version and public key token; otherwise it throws, and Main takes its error path.
    ''' </summary>
    Sub CreateInstance()
        ' Load Assemblies
        Dim myESRDEditor_DLL As Reflection.Assembly = Reflection.Assembly.Load("NetESRDEditor, Version=4.6.11.1, " + _
                                                                        "Culture=neutral, PublicKeyToken=d8f23abac84cdc06")

        ' Create instance of the NetESRDEdit class 
        ESRDEdit = Activator.CreateInstance(myESRDEditor_DLL.GetType("NetESRDEditor.NetESRDEdit"))

        ' Load user already built assemply
        Dim myESRDCalculateFee_DLL As Reflection.Assembly = Reflection.Assembly.Load("NetESRDCalc, Version=4.6.11.2, " + _
                                                                "Culture=neutral, PublicKeyToken=d8f23abac84cdc06")

        ' Create instance of the NetESRDPay class 
        Driver1.ESRDPay = Activator.CreateInstance(myESRDCalculateFee_DLL.GetType("NetESRDCalc.NetESRDPay"))
        ' This is reached only after both objects exist. If GetType finds no such type,
        ' CreateInstance receives Nothing and throws before this line.
        GoodInstance = True
    End Sub 'CreateInstance
End Module
