' Stand-in for the outside web service (http://services.example/) that the library's Service proxy calls.
' It stands in for a licence server, so it refuses every licence operation and makes or accepts no key.
' The lookups, update checks and error reports work from the files beside it.
<WebService([Namespace]:="http://services.example/")>
Public Class Service
    Inherits System.Web.Services.WebService

    Private Shared Function Refused() As clRegister
        Return New clRegister With {.Success = False, .ErrorMessage = "This copy is not registered."}
    End Function

    <WebMethod()> Public Function ComputeHash(ByVal Value As String) As String
        Throw New SoapException("Refused: this copy is not registered.", SoapException.ClientFaultCode)
    End Function

    <WebMethod()> Public Function ReturnIndividualInstallKey(ByVal SerialNumber As String, ByVal MachineID As String) As String
        Throw New SoapException("Refused: this copy is not registered.", SoapException.ClientFaultCode)
    End Function

    <WebMethod()> Public Function Register(ByVal SerialNumber As String, ByVal CompanyName As String, ByVal MachineID As String) As clRegister
        Return Refused()
    End Function

    <WebMethod()> Public Function RegisterManual(ByVal SerialNumber As String, ByVal CompanyName As String, ByVal MachineID As String) As clRegister
        Return Refused()
    End Function

    <WebMethod()> Public Function RegisterUsingPrevRelease(ByVal PrevSerialNumber As String, ByVal SerialNumber As String, ByVal MachineID As String) As clRegister
        Return Refused()
    End Function

    <WebMethod()> Public Function ActivateOnly(ByVal SerialNumber As String, ByVal MachineID As String) As clRegister
        Return Refused()
    End Function

    <WebMethod()> Public Function ActivateOnlyManual(ByVal SerialNumber As String, ByVal MachineID As String) As clRegister
        Return Refused()
    End Function

    <WebMethod()> Public Function ReActivation(ByVal SerialNumber As String, ByVal Password As String, ByVal MachineID As String) As clRegister
        Return Refused()
    End Function

    <WebMethod()> Public Function DeActivation(ByVal SerialNumber As String, ByVal Password As String, ByVal MachineID As String) As clRegister
        Return Refused()
    End Function

    <WebMethod()> Public Function ChangeActPassword(ByVal SerialNumber As String, ByVal Password As String, ByVal NewPassword As String) As clRegister
        Return Refused()
    End Function

    ' The rows of one table of dealers.xml whose PostCode starts with the given one, and of the given Country unless it is Nothing.
    Private Function Find(ByVal table As String, ByVal PostCode As String, ByVal Country As String) As DataSet
        Dim data As New DataSet
        data.ReadXml(Server.MapPath("dealers.xml"))
        Dim found As New DataSet
        found.Tables.Add(data.Tables(table).Clone())
        For Each row As DataRow In data.Tables(table).Rows
            If PostCode <> "" AndAlso row("PostCode").StartsWith(PostCode, StringComparison.OrdinalIgnoreCase) AndAlso
               (Country Is Nothing OrElse String.Equals(row("Country"), Country, StringComparison.OrdinalIgnoreCase)) Then
                found.Tables(table).ImportRow(row)
            End If
        Next
        Return found
    End Function

    <WebMethod()> Public Function FindDealers(ByVal PostCode As String) As DataSet
        Return Find("Dealer", PostCode, Nothing)
    End Function

    <WebMethod()> Public Function FindAccountants(ByVal PostCode As String) As DataSet
        Return Find("Accountant", PostCode, Nothing)
    End Function

    <WebMethod()> Public Function FindDealersNew(ByVal PostCode As String, ByVal Country As String) As DataSet
        Return Find("Dealer", PostCode, Country)
    End Function

    <WebMethod()> Public Function FindAccountantsNew(ByVal PostCode As String, ByVal Country As String) As DataSet
        Return Find("Accountant", PostCode, Country)
    End Function

    ' The latest release from update.xml, with UpdateAvailable True when it is above the caller's version.
    <WebMethod()> Public Function UpdatesCheck(ByVal Major As Integer, ByVal Minor As Integer, ByVal Build As Integer) As clUpdate
        Dim release As clUpdate
        Using file As New IO.FileStream(Server.MapPath("update.xml"), IO.FileMode.Open, IO.FileAccess.Read)
            release = New XmlSerializer(GetType(clUpdate), "http://services.example/").Deserialize(file)
        End Using
        release.UpdateAvailable = (release.Major, release.Minor, release.Build).CompareTo((Major, Minor, Build)) > 0
        Return release
    End Function

    <WebMethod()> Public Function UpdatesCheckNew(ByVal Major As Integer, ByVal Minor As Integer, ByVal Build As Integer, ByVal DBVersion As Integer) As clUpdate
        Dim release As clUpdate = UpdatesCheck(Major, Minor, Build)
        release.CanAutoUpdate = release.CanAutoUpdate AndAlso release.DBVersion = DBVersion
        Return release
    End Function

    Private Sub Log(ByVal operation As String, ByVal text As String)
        IO.File.AppendAllText(Server.MapPath("errors.log"), Date.Now.ToString("s") & " " & operation & " " & text & Environment.NewLine)
    End Sub

    <WebMethod()> Public Sub ErrorReport(ByVal Message As String)
        Log("ErrorReport", Message)
    End Sub

    <WebMethod()> Public Sub ErrorReport2(ByVal Message As String, ByVal Details As String)
        Log("ErrorReport2", Message & " " & Details)
    End Sub
End Class
