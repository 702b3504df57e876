Partial Public Class SlipChecksDataSet
    Inherits DataSet

    ''' <summary>
    ''' A row of TblAgency. Each nullable column has a getter that throws on DBNull, plus an
    ''' Is...Null and Set...Null pair. When a value may be absent, test it with Is...Null before
    ''' reading.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TblAgencyRow
        Inherits DataRow

        ''' <summary>
        ''' Holds the typed table so each accessor can reach its column object without casting
        ''' Me.Table again.
        ''' </summary>
        Private tableTblAgency As TblAgencyDataTable

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            ' The row builder binds the row to the table that created it, so Me.Table is the
            ' TblAgencyDataTable here.
            Me.tableTblAgency = CType(Me.Table,TblAgencyDataTable)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idagc() As system.int32
            Get
                ' There is no Try here, so a DBNull key raises a plain InvalidCastException
                ' instead of StrongTypingException. Callers rely on this column never holding
                ' DBNull.
                Return CType(Me(Me.tableTblAgency.idagcColumn),system.int32)
            End Get
            Set
                Me(Me.tableTblAgency.idagcColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lib_agc() As system.string
            Get
                Try
                    ' Casting DBNull to String fails. The catch rethrows it as
                    ' StrongTypingException with the French message and keeps the cast error as
                    ' the inner exception.
                    Return CType(Me(Me.tableTblAgency.lib_agcColumn),system.string)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'lib_agc' dans la table 'TblAgency' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblAgency.lib_agcColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idbanc() As system.int32
            Get
                Try
                    ' A numeric column is wrapped the same way, so reading an agency with no bank
                    ' set throws here. TblBancRow below returns Nothing for that same state.
                    Return CType(Me(Me.tableTblAgency.idbancColumn),system.int32)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'idbanc' dans la table 'TblAgency' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblAgency.idbancColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property adr_agc() As system.string
            Get
                Try
                    Return CType(Me(Me.tableTblAgency.adr_agcColumn),system.string)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'adr_agc' dans la table 'TblAgency' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblAgency.adr_agcColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_devise() As system.string
            Get
                Try
                    Return CType(Me(Me.tableTblAgency.cod_deviseColumn),system.string)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'cod_devise' dans la table 'TblAgency' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblAgency.cod_deviseColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rib() As system.string
            Get
                Try
                    Return CType(Me(Me.tableTblAgency.ribColumn),system.string)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'rib' dans la table 'TblAgency' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblAgency.ribColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TblBancRow() As TblBancRow
            Get
                ' Follows the relation TblBancTblAgency by its name. It returns Nothing when
                ' idbanc is DBNull or matches no TblBanc row loaded in this DataSet, so check the
                ' result before using it.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("TblBancTblAgency")),TblBancRow)
            End Get
            Set
                ' Setting the parent row copies the bank's key into idbanc. This setter and the
                ' idbanc setter therefore write the same column.
                Me.SetParentRow(value, Me.Table.ParentRelations("TblBancTblAgency"))
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islib_agcNull() As system.boolean
            Return Me.IsNull(Me.tableTblAgency.lib_agcColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlib_agcNull()
            ' Stores DBNull. After this, the lib_agc getter throws until a value is assigned
            ' again.
            Me(Me.tableTblAgency.lib_agcColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidbancNull() As system.boolean
            Return Me.IsNull(Me.tableTblAgency.idbancColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidbancNull()
            Me(Me.tableTblAgency.idbancColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadr_agcNull() As system.boolean
            Return Me.IsNull(Me.tableTblAgency.adr_agcColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadr_agcNull()
            Me(Me.tableTblAgency.adr_agcColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscod_deviseNull() As system.boolean
            Return Me.IsNull(Me.tableTblAgency.cod_deviseColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcod_deviseNull()
            Me(Me.tableTblAgency.cod_deviseColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsribNull() As system.boolean
            Return Me.IsNull(Me.tableTblAgency.ribColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetribNull()
            Me(Me.tableTblAgency.ribColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTblBordereauRows() As TblBordereauRow()
            ' The relation is looked up by name, and an unknown name gives Nothing. Renaming the
            ' relation makes this method return an empty array without raising an error.
            If (Me.Table.ChildRelations("TblAgencyTblBordereau") Is Nothing) Then
                ' An upper bound of -1 makes a zero-length array, so callers can loop over the
                ' result without testing for Nothing.
                Return New TblBordereauRow(-1) {}
            Else
                ' Only slips already loaded into this DataSet are returned; rows not filled from
                ' the database are not seen here.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("TblAgencyTblBordereau")),TblBordereauRow())
            End If
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TblBancRow
        Inherits DataRow

        ''' <summary>
        ''' Typed table of a TblBanc row. A bank is the parent of agencies, slips and cheques
        ''' through three separately named relations.
        ''' </summary>
        Private tableTblBanc As TblBancDataTable

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableTblBanc = CType(Me.Table,TblBancDataTable)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idbanc() As system.int32
            Get
                ' The key is read without a Try, so a DBNull value raises InvalidCastException
                ' directly.
                Return CType(Me(Me.tableTblBanc.idbancColumn),system.int32)
            End Get
            Set
                Me(Me.tableTblBanc.idbancColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property libbanc() As system.string
            Get
                Try
                    Return CType(Me(Me.tableTblBanc.libbancColumn),system.string)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'libbanc' dans la table 'TblBanc' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblBanc.libbancColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property logo_banc() As Byte()
            Get
                Try
                    ' Returns the byte array held by the row. A bank without a logo throws here,
                    ' so check Islogo_bancNull first.
                    Return CType(Me(Me.tableTblBanc.logo_bancColumn),Byte())
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'logo_banc' dans la table 'TblBanc' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblBanc.logo_bancColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslibbancNull() As system.boolean
            Return Me.IsNull(Me.tableTblBanc.libbancColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlibbancNull()
            Me(Me.tableTblBanc.libbancColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islogo_bancNull() As system.boolean
            Return Me.IsNull(Me.tableTblBanc.logo_bancColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlogo_bancNull()
            Me(Me.tableTblBanc.logo_bancColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTblAgencyRows() As TblAgencyRow()
            If (Me.Table.ChildRelations("TblBancTblAgency") Is Nothing) Then
                Return New TblAgencyRow(-1) {}
            Else
                ' The cast works because the child table's rows are TblAgencyRow instances.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("TblBancTblAgency")),TblAgencyRow())
            End If
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTblBordereauRows() As TblBordereauRow()
            If (Me.Table.ChildRelations("TblBancTblBordereau") Is Nothing) Then
                Return New TblBordereauRow(-1) {}
            Else
                ' Slips are followed through TblBancTblBordereau, independently of the agency
                ' relation. This set and an agency's slips are separate lookups.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("TblBancTblBordereau")),TblBordereauRow())
            End If
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTblCheckRows() As TblCheckRow()
            If (Me.Table.ChildRelations("TblBancTblCheck") Is Nothing) Then
                Return New TblCheckRow(-1) {}
            Else
                ' The same rule applies when the relation is absent: an empty array, never
                ' Nothing.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("TblBancTblCheck")),TblCheckRow())
            End If
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TblLogoRow
        Inherits DataRow

        ''' <summary>
        ''' Typed table of a TblLogo row, which holds one nullable image column.
        ''' </summary>
        Private tableTblLogo As TblLogoDataTable

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableTblLogo = CType(Me.Table,TblLogoDataTable)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logo() As Byte()
            Get
                Try
                    ' DBNull fails the Byte() cast and is rethrown as StrongTypingException.
                    Return CType(Me(Me.tableTblLogo.LogoColumn),Byte())
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'Logo' dans la table 'TblLogo' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblLogo.LogoColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogoNull() As system.boolean
            Return Me.IsNull(Me.tableTblLogo.LogoColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogoNull()
            Me(Me.tableTblLogo.LogoColumn) = System.Convert.DBNull
        End Sub
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TblSocieteRow
        Inherits DataRow

        ''' <summary>
        ''' Typed table of a TblSociete row. cod_soc is the only column read without a null guard;
        ''' every other column throws StrongTypingException on DBNull.
        ''' </summary>
        Private tableTblSociete As TblSocieteDataTable

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableTblSociete = CType(Me.Table,TblSocieteDataTable)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_soc() As system.string
            Get
                ' A DBNull cod_soc surfaces as InvalidCastException, so rows must always carry a
                ' code.
                Return CType(Me(Me.tableTblSociete.cod_socColumn),system.string)
            End Get
            Set
                Me(Me.tableTblSociete.cod_socColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lib_Soc() As system.string
            Get
                Try
                    Return CType(Me(Me.tableTblSociete.Lib_SocColumn),system.string)
                Catch e As InvalidCastException
                    ' The literal is split across two lines only for width; the message is one
                    ' string.
                    Throw New StrongTypingException("La valeur pour la colonne 'Lib_Soc' dans la table 'TblSociete' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSociete.Lib_SocColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Adr_Soc() As system.string
            Get
                Try
                    Return CType(Me(Me.tableTblSociete.Adr_SocColumn),system.string)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'Adr_Soc' dans la table 'TblSociete' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSociete.Adr_SocColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tin() As system.string
            Get
                Try
                    Return CType(Me(Me.tableTblSociete.TinColumn),system.string)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'Tin' dans la table 'TblSociete' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSociete.TinColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tel_Soc() As system.string
            Get
                Try
                    Return CType(Me(Me.tableTblSociete.Tel_SocColumn),system.string)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'Tel_Soc' dans la table 'TblSociete' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSociete.Tel_SocColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax_Soc() As system.string
            Get
                Try
                    Return CType(Me(Me.tableTblSociete.Fax_SocColumn),system.string)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'Fax_Soc' dans la table 'TblSociete' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSociete.Fax_SocColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mail_Soc() As system.string
            Get
                Try
                    Return CType(Me(Me.tableTblSociete.Mail_SocColumn),system.string)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'Mail_Soc' dans la table 'TblSociete' est DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSociete.Mail_SocColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Resp_Soc() As system.string
            Get
                Try
                    Return CType(Me(Me.tableTblSociete.Resp_SocColumn),system.string)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'Resp_Soc' dans la table 'TblSociete' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSociete.Resp_SocColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ville_soc() As system.string
            Get
                Try
                    Return CType(Me(Me.tableTblSociete.ville_socColumn),system.string)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'ville_soc' dans la table 'TblSociete' est DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSociete.ville_socColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logo() As Byte()
            Get
                Try
                    ' This Logo belongs to TblSociete and is separate from TblLogo.Logo and
                    ' TblBanc.logo_banc.
                    Return CType(Me(Me.tableTblSociete.LogoColumn),Byte())
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'Logo' dans la table 'TblSociete' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSociete.LogoColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLib_SocNull() As system.boolean
            Return Me.IsNull(Me.tableTblSociete.Lib_SocColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLib_SocNull()
            Me(Me.tableTblSociete.Lib_SocColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdr_SocNull() As system.boolean
            Return Me.IsNull(Me.tableTblSociete.Adr_SocColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdr_SocNull()
            Me(Me.tableTblSociete.Adr_SocColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTinNull() As system.boolean
            Return Me.IsNull(Me.tableTblSociete.TinColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTinNull()
            Me(Me.tableTblSociete.TinColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTel_SocNull() As system.boolean
            Return Me.IsNull(Me.tableTblSociete.Tel_SocColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTel_SocNull()
            Me(Me.tableTblSociete.Tel_SocColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFax_SocNull() As system.boolean
            Return Me.IsNull(Me.tableTblSociete.Fax_SocColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFax_SocNull()
            Me(Me.tableTblSociete.Fax_SocColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMail_SocNull() As system.boolean
            Return Me.IsNull(Me.tableTblSociete.Mail_SocColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMail_SocNull()
            Me(Me.tableTblSociete.Mail_SocColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsResp_SocNull() As system.boolean
            Return Me.IsNull(Me.tableTblSociete.Resp_SocColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetResp_SocNull()
            Me(Me.tableTblSociete.Resp_SocColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isville_socNull() As system.boolean
            Return Me.IsNull(Me.tableTblSociete.ville_socColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setville_socNull()
            Me(Me.tableTblSociete.ville_socColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogoNull() As system.boolean
            Return Me.IsNull(Me.tableTblSociete.LogoColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogoNull()
            Me(Me.tableTblSociete.LogoColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTblBordereauRows() As TblBordereauRow()
            ' A missing relation gives an empty array, as in the other child lookups.
            If (Me.Table.ChildRelations("TblSocieteTblBordereau") Is Nothing) Then
                Return New TblBordereauRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("TblSocieteTblBordereau")),TblBordereauRow())
            End If
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTblCheckRows() As TblCheckRow()
            If (Me.Table.ChildRelations("TblSocieteTblCheck") Is Nothing) Then
                Return New TblCheckRow(-1) {}
            Else
                ' Cheques are reached through TblSocieteTblCheck, which is independent of the slip
                ' relation above.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("TblSocieteTblCheck")),TblCheckRow())
            End If
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TblUserRow
        Inherits DataRow

        ''' <summary>
        ''' Typed table of a TblUser row. A user is the parent of cheques through TblUserTblCheck.
        ''' </summary>
        Private tableTblUser As TblUserDataTable

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableTblUser = CType(Me.Table,TblUserDataTable)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDUser() As system.int32
            Get
                ' IDUser is read without a Try, so DBNull raises InvalidCastException.
                Return CType(Me(Me.tableTblUser.IDUserColumn),system.int32)
            End Get
            Set
                Me(Me.tableTblUser.IDUserColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property User_Login() As system.string
            Get
                Try
                    Return CType(Me(Me.tableTblUser.User_LoginColumn),system.string)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'User_Login' dans la table 'TblUser' est DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblUser.User_LoginColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Pass() As system.string
            Get
                Try
                    ' The stored value is returned as it is in the column, and DBNull throws
                    ' StrongTypingException.
                    Return CType(Me(Me.tableTblUser.PassColumn),system.string)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'Pass' dans la table 'TblUser' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblUser.PassColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ty_pe() As system.string
            Get
                Try
                    Return CType(Me(Me.tableTblUser.Ty_peColumn),system.string)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'Ty_pe' dans la table 'TblUser' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblUser.Ty_peColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUser_LoginNull() As system.boolean
            Return Me.IsNull(Me.tableTblUser.User_LoginColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUser_LoginNull()
            Me(Me.tableTblUser.User_LoginColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPassNull() As system.boolean
            Return Me.IsNull(Me.tableTblUser.PassColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPassNull()
            Me(Me.tableTblUser.PassColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTy_peNull() As system.boolean
            Return Me.IsNull(Me.tableTblUser.Ty_peColumn)
        End Function

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTy_peNull()
            Me(Me.tableTblUser.Ty_peColumn) = System.Convert.DBNull
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTblCheckRows() As TblCheckRow()
            If (Me.Table.ChildRelations("TblUserTblCheck") Is Nothing) Then
                ' When TblUserTblCheck is not in the set, a user appears to have no cheques
                ' instead of raising an error.
                Return New TblCheckRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("TblUserTblCheck")),TblCheckRow())
            End If
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class V_AgencyRow
        Inherits DataRow

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
            Me.tableV_Agency = CType(Me.Table,V_AgencyDataTable)
        End Sub

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idagc() As system.int32
            Get
                Try
                    ' Unlike TblAgencyRow.idagc, this id is wrapped. A DBNull id here raises
                    ' StrongTypingException, not InvalidCastException.
                    Return CType(Me(Me.tableV_Agency.idagcColumn),system.int32)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'idagc' dans la table 'V_Agency' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Agency.idagcColumn) = value
            End Set
        End Property

        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lib_agc() As system.string
            Get
                Try
                    ' A DBNull name also throws StrongTypingException, so a caller that may meet a
                    ' null name must test the column before reading.
                    Return CType(Me(Me.tableV_Agency.lib_agcColumn),system.string)
                Catch e As InvalidCastException
                    Throw New StrongTypingException("La valeur pour la colonne 'lib_agc' dans la table 'V_Agency' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Agency.lib_agcColumn) = value
            End Set
        End Property
    End Class

End Class
