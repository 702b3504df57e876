Option Strict Off
Option Explicit On

Partial Public Class SlipChecksDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class QueryCheckRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idbanc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQueryCheck.idbancColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'idbanc' dans la table 'QueryCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryCheck.idbancColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property libbanc() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryCheck.libbancColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'libbanc' dans la table 'QueryCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryCheck.libbancColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property logo_banc() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableQueryCheck.logo_bancColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'logo_banc' dans la table 'QueryCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryCheck.logo_bancColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property localite() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryCheck.localiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'localite' dans la table 'QueryCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryCheck.localiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codagc() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryCheck.codagcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'codagc' dans la table 'QueryCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryCheck.codagcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property numcheck() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryCheck.numcheckColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'numcheck' dans la table 'QueryCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryCheck.numcheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property transcheck() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryCheck.transcheckColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'transcheck' dans la table 'QueryCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryCheck.transcheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mntcheck() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableQueryCheck.mntcheckColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mntcheck' dans la table 'QueryCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryCheck.mntcheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property datecheck() As Date
            Get
                Try 
                    Return CType(Me(Me.tableQueryCheck.datecheckColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'datecheck' dans la table 'QueryCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryCheck.datecheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property numbord() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQueryCheck.numbordColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'numbord' dans la table 'QueryCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryCheck.numbordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property iduser() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQueryCheck.iduserColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'iduser' dans la table 'QueryCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryCheck.iduserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property User_Login() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryCheck.User_LoginColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'User_Login' dans la table 'QueryCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryCheck.User_LoginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_soc() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryCheck.cod_socColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cod_soc' dans la table 'QueryCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryCheck.cod_socColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lib_Soc() As String
            Get
                Try 
                    Return CType(Me(Me.tableQueryCheck.Lib_SocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Lib_Soc' dans la table 'QueryCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryCheck.Lib_SocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidcheckNull() As Boolean
            Return Me.IsNull(Me.tableQueryCheck.idcheckColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidcheckNull()
            Me(Me.tableQueryCheck.idcheckColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidbancNull() As Boolean
            Return Me.IsNull(Me.tableQueryCheck.idbancColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidbancNull()
            Me(Me.tableQueryCheck.idbancColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslibbancNull() As Boolean
            Return Me.IsNull(Me.tableQueryCheck.libbancColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlibbancNull()
            Me(Me.tableQueryCheck.libbancColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islogo_bancNull() As Boolean
            Return Me.IsNull(Me.tableQueryCheck.logo_bancColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlogo_bancNull()
            Me(Me.tableQueryCheck.logo_bancColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslocaliteNull() As Boolean
            Return Me.IsNull(Me.tableQueryCheck.localiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlocaliteNull()
            Me(Me.tableQueryCheck.localiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodagcNull() As Boolean
            Return Me.IsNull(Me.tableQueryCheck.codagcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodagcNull()
            Me(Me.tableQueryCheck.codagcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnumcheckNull() As Boolean
            Return Me.IsNull(Me.tableQueryCheck.numcheckColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnumcheckNull()
            Me(Me.tableQueryCheck.numcheckColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstranscheckNull() As Boolean
            Return Me.IsNull(Me.tableQueryCheck.transcheckColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettranscheckNull()
            Me(Me.tableQueryCheck.transcheckColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmntcheckNull() As Boolean
            Return Me.IsNull(Me.tableQueryCheck.mntcheckColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmntcheckNull()
            Me(Me.tableQueryCheck.mntcheckColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdatecheckNull() As Boolean
            Return Me.IsNull(Me.tableQueryCheck.datecheckColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdatecheckNull()
            Me(Me.tableQueryCheck.datecheckColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnumbordNull() As Boolean
            Return Me.IsNull(Me.tableQueryCheck.numbordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnumbordNull()
            Me(Me.tableQueryCheck.numbordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsiduserNull() As Boolean
            Return Me.IsNull(Me.tableQueryCheck.iduserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetiduserNull()
            Me(Me.tableQueryCheck.iduserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUser_LoginNull() As Boolean
            Return Me.IsNull(Me.tableQueryCheck.User_LoginColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUser_LoginNull()
            Me(Me.tableQueryCheck.User_LoginColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscod_socNull() As Boolean
            Return Me.IsNull(Me.tableQueryCheck.cod_socColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcod_socNull()
            Me(Me.tableQueryCheck.cod_socColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLib_SocNull() As Boolean
            Return Me.IsNull(Me.tableQueryCheck.Lib_SocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLib_SocNull()
            Me(Me.tableQueryCheck.Lib_SocColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class V_BordereauRow
        Inherits Global.System.Data.DataRow
        
        Private tableV_Bordereau As V_BordereauDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableV_Bordereau = CType(Me.Table,V_BordereauDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property numbord() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_Bordereau.numbordColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'numbord' dans la table 'V_Bordereau' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Bordereau.numbordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dateremise() As Date
            Get
                Try 
                    Return CType(Me(Me.tableV_Bordereau.dateremiseColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'dateremise' dans la table 'V_Bordereau' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Bordereau.dateremiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property totalbord() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableV_Bordereau.totalbordColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'totalbord' dans la table 'V_Bordereau' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Bordereau.totalbordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nbrcheck() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_Bordereau.nbrcheckColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'nbrcheck' dans la table 'V_Bordereau' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Bordereau.nbrcheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idbanc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_Bordereau.idbancColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'idbanc' dans la table 'V_Bordereau' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Bordereau.idbancColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property libbanc() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Bordereau.libbancColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'libbanc' dans la table 'V_Bordereau' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Bordereau.libbancColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property logo_banc() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableV_Bordereau.logo_bancColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'logo_banc' dans la table 'V_Bordereau' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Bordereau.logo_bancColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idagc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_Bordereau.idagcColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'idagc' dans la table 'V_Bordereau' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Bordereau.idagcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lib_agc() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Bordereau.lib_agcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'lib_agc' dans la table 'V_Bordereau' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Bordereau.lib_agcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property adr_agc() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Bordereau.adr_agcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'adr_agc' dans la table 'V_Bordereau' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Bordereau.adr_agcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_devise() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Bordereau.cod_deviseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cod_devise' dans la table 'V_Bordereau' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Bordereau.cod_deviseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rib() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Bordereau.ribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'rib' dans la table 'V_Bordereau' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Bordereau.ribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_soc() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Bordereau.cod_socColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cod_soc' dans la table 'V_Bordereau' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Bordereau.cod_socColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lib_Soc() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Bordereau.Lib_SocColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'Lib_Soc' dans la table 'V_Bordereau' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Bordereau.Lib_SocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnumbordNull() As Boolean
            Return Me.IsNull(Me.tableV_Bordereau.numbordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnumbordNull()
            Me(Me.tableV_Bordereau.numbordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdateremiseNull() As Boolean
            Return Me.IsNull(Me.tableV_Bordereau.dateremiseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdateremiseNull()
            Me(Me.tableV_Bordereau.dateremiseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotalbordNull() As Boolean
            Return Me.IsNull(Me.tableV_Bordereau.totalbordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotalbordNull()
            Me(Me.tableV_Bordereau.totalbordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnbrcheckNull() As Boolean
            Return Me.IsNull(Me.tableV_Bordereau.nbrcheckColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnbrcheckNull()
            Me(Me.tableV_Bordereau.nbrcheckColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidbancNull() As Boolean
            Return Me.IsNull(Me.tableV_Bordereau.idbancColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidbancNull()
            Me(Me.tableV_Bordereau.idbancColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslibbancNull() As Boolean
            Return Me.IsNull(Me.tableV_Bordereau.libbancColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlibbancNull()
            Me(Me.tableV_Bordereau.libbancColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islogo_bancNull() As Boolean
            Return Me.IsNull(Me.tableV_Bordereau.logo_bancColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlogo_bancNull()
            Me(Me.tableV_Bordereau.logo_bancColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidagcNull() As Boolean
            Return Me.IsNull(Me.tableV_Bordereau.idagcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidagcNull()
            Me(Me.tableV_Bordereau.idagcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islib_agcNull() As Boolean
            Return Me.IsNull(Me.tableV_Bordereau.lib_agcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlib_agcNull()
            Me(Me.tableV_Bordereau.lib_agcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadr_agcNull() As Boolean
            Return Me.IsNull(Me.tableV_Bordereau.adr_agcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadr_agcNull()
            Me(Me.tableV_Bordereau.adr_agcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscod_deviseNull() As Boolean
            Return Me.IsNull(Me.tableV_Bordereau.cod_deviseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcod_deviseNull()
            Me(Me.tableV_Bordereau.cod_deviseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsribNull() As Boolean
            Return Me.IsNull(Me.tableV_Bordereau.ribColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetribNull()
            Me(Me.tableV_Bordereau.ribColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
