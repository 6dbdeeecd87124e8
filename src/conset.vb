Module conset
    Public SKCurDir As String
    Public compcode As String
    Public TimeCaption As String
    Public Node_Id As String
    Public FrDate As String
    Public ToDate As String
    Public dirr As String
    Public SKCompID As String
    Public SKPer As New SKPermission

    Public Sub consett()
        MainForm.DtpFinancialYearFrDate.Value = FrDate
        MainForm.DtpFinancialYearToDate.Value = ToDate
    End Sub

    Public Sub RetCompany(ByVal code As String)
        SKCompID = Node_Id
    End Sub
End Module
