Imports System.Data
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.Data.SqlClient

Public Class MainForm
    Inherits System.Windows.Forms.Form

    Public rep As Short
    Public Cmd1 As New SqlCommandBuilder
    Public Ada1 As New SqlDataAdapter
    Public rs As New DataTable
    Public Row As DataRow
    Public StrSql As SqlCommand
    Public StrSqlT As SqlCommand
    Public RSS As SqlDataReader
    Public sktran As Short
    Public skcus As String
    Public skcuscode As Double
    Dim dria As String
    Dim drib As Integer
    Dim dric As Integer
    Public addr As Short
    Dim pass As String
    Dim StrMnuNameO As String
    Dim MenuShow As Boolean
    Shared r As Integer = 0
    Private Sub mainform_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        conset.SKCurDir = CurDir()
        FileOpen(1, conset.SKCurDir + "\jewellers.txt", OpenMode.Input, OpenAccess.Read, OpenShare.Default, Len(1))
        Dim lineNumber As Integer
        lineNumber = 0
        Do While Not EOF(1)
            lineNumber = lineNumber + 1
            Dim companyLine As String
            companyLine = LineInput(1)
            If lineNumber = 1 Then
                ' Keeps the first line from its 13th character on; a shorter line gives an empty
                ' code.
                conset.compcode = Mid(Trim(companyLine), 13)
            End If
        Loop
        FileClose(1)
        If UCase(Trim(conset.compcode)) = "SRR47" Then
            Me.DtpToDate.Value = "10/Apr/2017"
        End If
        conset.TimeCaption = "26/Oct/2026     11:17:13 AM"
        ' Takes 11 characters starting two before the first "/", e.g. "26/Oct/2026     11:17:13
        ' AM" gives "26/Oct/2026".
        Me.DtpFrDate.Value = Mid(Trim(conset.TimeCaption), InStr(Trim(conset.TimeCaption), "/", CompareMethod.Text) - 2, 11)
        If Len(Trim(Environ("SKID"))) < 4 Then
            MsgBox("Please Update SKID", MsgBoxStyle.Information, "S.SolsaTro")
            End
        End If
        Dim Skid As String
        Skid = Trim(Environ("SKID"))
        Dim strComputer = System.Environment.MachineName
        ' Keeps the last four characters of SKID, e.g. "ABCDEFGH" gives "EFGH"; the length check
        ' above keeps the start position at 1 or more.
        conset.Node_Id = Mid(Trim(Environ("SKID")), Len(Trim(Environ("SKID"))) - 3)
        If Len(Trim(conset.Node_Id)) < 4 Then
            MsgBox("Please Update SKID", MsgBoxStyle.Information, "S.SolsaTro")
            End
        End If
        Dim yearLine As String
        ' File number 1 is reused, so each earlier file must be closed before this open.
        FileOpen(1, conset.SKCurDir + "\YEAR.TXT", OpenMode.Input)
        lineNumber = 0
        Do While Not EOF(1)
            lineNumber = lineNumber + 1
            yearLine = LineInput(1)
            If lineNumber = 1 Then
                conset.FrDate = Mid(Trim(yearLine), 13)
            End If
            If lineNumber = 2 Then
                conset.ToDate = Mid(Trim(yearLine), 13)
            End If
            If lineNumber = 3 Then
                conset.dirr = Mid(Trim(yearLine), 13)
            End If
        Loop
        FileClose(1)
        resChanger.changeRes(800, 600)
        Picture1.Visible = False
        ' Opening for Output and closing at once leaves operator.txt empty, creating it if absent.
        FileOpen(1, conset.SKCurDir + "\operator.txt", OpenMode.Output, OpenAccess.Write, OpenShare.Default, Len(1))
        FileClose(1)
        ' These calls run only after compcode has been read from jewellers.txt.
        conset.consett()
        conset.SKPer.SKPerMision(conset.compcode)
        conset.RetCompany(conset.compcode)
        TxtLicenseKey.Text = "Your License Key (" + Trim(conset.compcode) + conset.SKCompID + ")"
        FileOpen(1, conset.SKCurDir + "\License.txt", OpenMode.Output, OpenAccess.Write, OpenShare.Default, Len(1))
        PrintLine(1, strComputer)
        PrintLine(1, "Your License Key (" + Trim(conset.compcode) + conset.SKCompID + ")")
        PrintLine(1, Skid)
        FileClose(1)
        MsgBox("LicenseKey Generated to " + conset.SKCurDir + "\License.Txt")
        End
    End Sub

    Private Sub TxtLicenseKey_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtLicenseKey.KeyDown
        ' Swallowing keys here and in KeyPress keeps the key box uneditable.
        e.Handled = True
    End Sub

    Private Sub TxtLicenseKey_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TxtLicenseKey.KeyPress
        e.Handled = True
    End Sub

End Class
