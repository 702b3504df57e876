Imports SlipChecks

''' <summary>The rules the jobs rest on: amounts in words, the database path, e-mail addresses.</summary>
Public Class RuleTests

    ''' <summary>
    ''' Calls EnTexte with the amount as text and the fixed arguments 0, 2 and 1; every expectation
    ''' in this file uses the same arguments.
    ''' </summary>
    Private Shared Function Words(ByVal amount As String) As String
        Return EnTexte(amount, 0, 2, 1)
    End Function

    <Fact>
    Public Sub AmountsAreWrittenInFrenchWords()
        ' French rules are checked case by case. ET appears only in 21 and 71. QUATRE-VINGTS and
        ' DEUX CENTS take an S only when nothing follows (81, 201 and 80000 drop it). DINAR is
        ' singular for 1, and DE comes between a round MILLION and DINARS.
        Assert.Equal("UN DINAR", Words("1"))
        Assert.Equal("SEIZE DINARS", Words("16"))
        Assert.Equal("DIX-SEPT DINARS", Words("17"))
        Assert.Equal("VINGT ET UN DINARS", Words("21"))
        Assert.Equal("SOIXANTE-DIX DINARS", Words("70"))
        Assert.Equal("SOIXANTE ET ONZE DINARS", Words("71"))
        Assert.Equal("QUATRE-VINGTS DINARS", Words("80"))
        Assert.Equal("QUATRE-VINGT-UN DINARS", Words("81"))
        Assert.Equal("QUATRE-VINGT-ONZE DINARS", Words("91"))
        Assert.Equal("CENT DINARS", Words("100"))
        Assert.Equal("DEUX CENTS DINARS", Words("200"))
        Assert.Equal("DEUX CENT UN DINARS", Words("201"))
        Assert.Equal("MILLE DINARS", Words("1000"))
        Assert.Equal("DEUX CENT MILLE DINARS", Words("200000"))
        Assert.Equal("QUATRE-VINGT MILLE DINARS", Words("80000"))
        Assert.Equal("UN MILLION DE DINARS", Words("1000000"))
        Assert.Equal("DEUX MILLIONS TROIS CENT QUARANTE-CINQ MILLE SIX CENT SOIXANTE-DIX-HUIT DINARS", Words("2345678"))
    End Sub

    <Fact>
    Public Sub MillimesFollowTheDinars()
        ' The digits after the comma are thousandths padded on the right: "12,5" gives 500
        ' millimes and "0,05" gives 50. With no dinars, only the millimes are written, and a zero
        ' amount gives ZÉRO DINAR.
        Assert.Equal("UN DINAR ET UN MILLIME", Words("1,001"))
        Assert.Equal("DOUZE DINARS ET CINQ CENTS MILLIMES", Words("12,5"))
        Assert.Equal("CINQUANTE MILLIMES", Words("0,05"))
        Assert.Equal("ZÉRO DINAR", Words("0"))
    End Sub

    <Fact>
    Public Sub MillimesInDigitsKeepThreeDigits()
        OnUi(Sub()
                 ' Get_Dec reads the private str_Mnt, set here by reflection, and fills StrDec
                 ' with exactly three digits: 12.5 gives 500 and 12.12345 is cut to 123. A zero or
                 ' absent fraction gives an empty text; appending "" makes Nothing compare as
                 ' empty.
                 Using report As New FrmReportSLip()
                     Dim amount = report.GetType().GetField("str_Mnt", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                     For Each example In {"1250.001| 001 MILLIME", "12.5| 500 MILLIMES", "12.12345| 123 MILLIMES", "1250.0|", "1250|"}
                         amount.SetValue(report, example.Split("|"c)(0))
                         report.Get_Dec()
                         Assert.Equal(example.Split("|"c)(1), Field(report, "StrDec") & "")
                     Next
                 End Using
             End Sub)
    End Sub

    <Fact>
    Public Sub DatabaseIsInTheChosenFolderElseInTheProgramFolder()
        OnUi(Sub()
                 ' The chosen folder is joined with SlipChecks.mdb. An empty setting falls back to
                 ' the program's base directory, which already ends in a separator. The connection
                 ' string carries that same path after "Data Source=".
                 SlipChecks.My.MySettings.Default.str_db_path = "/srv/partage"
                 Assert.Equal("/srv/partage/SlipChecks.mdb", ClassCon.DatabasePath())
                 SlipChecks.My.MySettings.Default.str_db_path = ""
                 Assert.Equal(AppDomain.CurrentDomain.BaseDirectory & "SlipChecks.mdb", ClassCon.DatabasePath())
                 Assert.Contains("Data Source=" & AppDomain.CurrentDomain.BaseDirectory & "SlipChecks.mdb", ClassCon.ConnectionString())
             End Sub)
    End Sub

    <Fact>
    Public Sub EmailAddressesAreChecked()
        ' A leading space is accepted. A domain with no dot, a missing @, or a space inside the
        ' name are refused.
        Assert.True(Emailer.EmailAddressCheck("contact@societe.tn"))
        Assert.True(Emailer.EmailAddressCheck(" prenom.nom@mail.example.com"))
        Assert.False(Emailer.EmailAddressCheck("contact@societe"))
        Assert.False(Emailer.EmailAddressCheck("contact.societe.tn"))
        Assert.False(Emailer.EmailAddressCheck("a b@societe.tn"))
    End Sub

End Class
