Imports System.Text.RegularExpressions

Module Emailer

    ''' <summary>
    ''' True when the text is one e-mail address: name@domain.tld, spaces around it ignored.
    ''' </summary>
    Public Function EmailAddressCheck(ByVal emailAddress As String) As Boolean
        Return Regex.IsMatch(emailAddress.Trim, "^[\w.+-]+@[A-Za-z0-9-]+(\.[A-Za-z0-9-]+)*\.[A-Za-z]{2,}$")
    End Function

End Module
