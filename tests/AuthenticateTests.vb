Imports Xunit

''' <summary>
''' Checks authentication through ttInterface against the local Altinn server of the shared
''' collection: every test starts from the user, password and system set in the constructor and
''' changes one field.
''' </summary>
<Collection("Altinn")>
Public Class AuthenticateTests
    Private ReadOnly tt As New ttInterface()

    Public Sub New()
        tt.UserID = "01017012345"
        tt.Passord = "hemmelig"
        tt.SystemID = "talmeLioTest"
    End Sub

    <Fact>
    Public Sub GetStatusIsOkAndKeepsMessageAndValidityPeriod()
        tt.AuthMethod = "SMSPin"

        Assert.Equal("Ok", tt.GetStatus)
        Assert.Contains("SMSPin", tt.GetMessage)
        Dim validFrom = Date.Parse(tt.ValidFrom)
        ' The validity window must be exactly 30 minutes from ValidFrom, and both values must
        ' parse with Date.Parse.
        Assert.Equal(validFrom.AddMinutes(30), Date.Parse(tt.ValidTo))
    End Sub

    <Fact>
    Public Sub GetStatusIsTheFaultMessageWhenUserIDIsEmpty()
        tt.UserID = ""

        Assert.Equal("UserSSN is empty", tt.GetStatus)
    End Sub

    <Fact>
    Public Sub UnknownAuthMethodSendsAltinnPin()
        tt.AuthMethod = "BankID"

        Assert.Equal("Ok", tt.GetStatus)
        Assert.Contains("AltinnPin", tt.GetMessage)
    End Sub
End Class
