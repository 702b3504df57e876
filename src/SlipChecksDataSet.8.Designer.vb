Option Strict Off
Option Explicit On

Partial Public Class SlipChecksDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class V_AgencyRow
        Inherits Global.System.Data.DataRow
        
        Private tableV_Agency As V_AgencyDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idbanc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableV_Agency.idbancColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'idbanc' dans la table 'V_Agency' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Agency.idbancColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property libbanc() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Agency.libbancColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'libbanc' dans la table 'V_Agency' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Agency.libbancColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property logo_banc() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableV_Agency.logo_bancColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'logo_banc' dans la table 'V_Agency' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Agency.logo_bancColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property adr_agc() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Agency.adr_agcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'adr_agc' dans la table 'V_Agency' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Agency.adr_agcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_devise() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Agency.cod_deviseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cod_devise' dans la table 'V_Agency' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Agency.cod_deviseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property rib() As String
            Get
                Try 
                    Return CType(Me(Me.tableV_Agency.ribColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'rib' dans la table 'V_Agency' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableV_Agency.ribColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidagcNull() As Boolean
            Return Me.IsNull(Me.tableV_Agency.idagcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidagcNull()
            Me(Me.tableV_Agency.idagcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islib_agcNull() As Boolean
            Return Me.IsNull(Me.tableV_Agency.lib_agcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlib_agcNull()
            Me(Me.tableV_Agency.lib_agcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidbancNull() As Boolean
            Return Me.IsNull(Me.tableV_Agency.idbancColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidbancNull()
            Me(Me.tableV_Agency.idbancColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslibbancNull() As Boolean
            Return Me.IsNull(Me.tableV_Agency.libbancColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlibbancNull()
            Me(Me.tableV_Agency.libbancColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islogo_bancNull() As Boolean
            Return Me.IsNull(Me.tableV_Agency.logo_bancColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlogo_bancNull()
            Me(Me.tableV_Agency.logo_bancColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isadr_agcNull() As Boolean
            Return Me.IsNull(Me.tableV_Agency.adr_agcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setadr_agcNull()
            Me(Me.tableV_Agency.adr_agcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscod_deviseNull() As Boolean
            Return Me.IsNull(Me.tableV_Agency.cod_deviseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcod_deviseNull()
            Me(Me.tableV_Agency.cod_deviseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsribNull() As Boolean
            Return Me.IsNull(Me.tableV_Agency.ribColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetribNull()
            Me(Me.tableV_Agency.ribColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TblBordereauRow
        Inherits Global.System.Data.DataRow
        
        Private tableTblBordereau As TblBordereauDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTblBordereau = CType(Me.Table,TblBordereauDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property numbord() As Integer
            Get
                Return CType(Me(Me.tableTblBordereau.numbordColumn),Integer)
            End Get
            Set
                Me(Me.tableTblBordereau.numbordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dateremise() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTblBordereau.dateremiseColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'dateremise' dans la table 'TblBordereau' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblBordereau.dateremiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property totalbord() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTblBordereau.totalbordColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'totalbord' dans la table 'TblBordereau' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblBordereau.totalbordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nbrcheck() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTblBordereau.nbrcheckColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'nbrcheck' dans la table 'TblBordereau' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblBordereau.nbrcheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idbanc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTblBordereau.idbancColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'idbanc' dans la table 'TblBordereau' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblBordereau.idbancColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idagc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTblBordereau.idagcColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'idagc' dans la table 'TblBordereau' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblBordereau.idagcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_soc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblBordereau.cod_socColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cod_soc' dans la table 'TblBordereau' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblBordereau.cod_socColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TblAgencyRow() As TblAgencyRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("TblAgencyTblBordereau")),TblAgencyRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("TblAgencyTblBordereau"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TblBancRow() As TblBancRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("TblBancTblBordereau")),TblBancRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("TblBancTblBordereau"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TblSocieteRow() As TblSocieteRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("TblSocieteTblBordereau")),TblSocieteRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("TblSocieteTblBordereau"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdateremiseNull() As Boolean
            Return Me.IsNull(Me.tableTblBordereau.dateremiseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdateremiseNull()
            Me(Me.tableTblBordereau.dateremiseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotalbordNull() As Boolean
            Return Me.IsNull(Me.tableTblBordereau.totalbordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotalbordNull()
            Me(Me.tableTblBordereau.totalbordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnbrcheckNull() As Boolean
            Return Me.IsNull(Me.tableTblBordereau.nbrcheckColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnbrcheckNull()
            Me(Me.tableTblBordereau.nbrcheckColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidbancNull() As Boolean
            Return Me.IsNull(Me.tableTblBordereau.idbancColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidbancNull()
            Me(Me.tableTblBordereau.idbancColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidagcNull() As Boolean
            Return Me.IsNull(Me.tableTblBordereau.idagcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidagcNull()
            Me(Me.tableTblBordereau.idagcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscod_socNull() As Boolean
            Return Me.IsNull(Me.tableTblBordereau.cod_socColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcod_socNull()
            Me(Me.tableTblBordereau.cod_socColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTblCheckRows() As TblCheckRow()
            If (Me.Table.ChildRelations("TblBordereauTblCheck") Is Nothing) Then
                Return New TblCheckRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("TblBordereauTblCheck")),TblCheckRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TblCheckRow
        Inherits Global.System.Data.DataRow
        
        Private tableTblCheck As TblCheckDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTblCheck = CType(Me.Table,TblCheckDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcheck() As Integer
            Get
                Return CType(Me(Me.tableTblCheck.idcheckColumn),Integer)
            End Get
            Set
                Me(Me.tableTblCheck.idcheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idbanc() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTblCheck.idbancColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'idbanc' dans la table 'TblCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCheck.idbancColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property localite() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblCheck.localiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'localite' dans la table 'TblCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCheck.localiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property codagc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblCheck.codagcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'codagc' dans la table 'TblCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCheck.codagcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property numcheck() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblCheck.numcheckColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'numcheck' dans la table 'TblCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCheck.numcheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property transcheck() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblCheck.transcheckColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'transcheck' dans la table 'TblCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCheck.transcheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property mntcheck() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTblCheck.mntcheckColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'mntcheck' dans la table 'TblCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCheck.mntcheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property datecheck() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTblCheck.datecheckColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'datecheck' dans la table 'TblCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCheck.datecheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property numbord() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTblCheck.numbordColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'numbord' dans la table 'TblCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCheck.numbordColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property iduser() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTblCheck.iduserColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'iduser' dans la table 'TblCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCheck.iduserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cod_soc() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblCheck.cod_socColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'cod_soc' dans la table 'TblCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblCheck.cod_socColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TblBancRow() As TblBancRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("TblBancTblCheck")),TblBancRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("TblBancTblCheck"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TblBordereauRow() As TblBordereauRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("TblBordereauTblCheck")),TblBordereauRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("TblBordereauTblCheck"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TblUserRow() As TblUserRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("TblUserTblCheck")),TblUserRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("TblUserTblCheck"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TblSocieteRow() As TblSocieteRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("TblSocieteTblCheck")),TblSocieteRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("TblSocieteTblCheck"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidbancNull() As Boolean
            Return Me.IsNull(Me.tableTblCheck.idbancColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidbancNull()
            Me(Me.tableTblCheck.idbancColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslocaliteNull() As Boolean
            Return Me.IsNull(Me.tableTblCheck.localiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlocaliteNull()
            Me(Me.tableTblCheck.localiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodagcNull() As Boolean
            Return Me.IsNull(Me.tableTblCheck.codagcColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodagcNull()
            Me(Me.tableTblCheck.codagcColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnumcheckNull() As Boolean
            Return Me.IsNull(Me.tableTblCheck.numcheckColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnumcheckNull()
            Me(Me.tableTblCheck.numcheckColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstranscheckNull() As Boolean
            Return Me.IsNull(Me.tableTblCheck.transcheckColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettranscheckNull()
            Me(Me.tableTblCheck.transcheckColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmntcheckNull() As Boolean
            Return Me.IsNull(Me.tableTblCheck.mntcheckColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmntcheckNull()
            Me(Me.tableTblCheck.mntcheckColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdatecheckNull() As Boolean
            Return Me.IsNull(Me.tableTblCheck.datecheckColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdatecheckNull()
            Me(Me.tableTblCheck.datecheckColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnumbordNull() As Boolean
            Return Me.IsNull(Me.tableTblCheck.numbordColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnumbordNull()
            Me(Me.tableTblCheck.numbordColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsiduserNull() As Boolean
            Return Me.IsNull(Me.tableTblCheck.iduserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetiduserNull()
            Me(Me.tableTblCheck.iduserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscod_socNull() As Boolean
            Return Me.IsNull(Me.tableTblCheck.cod_socColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcod_socNull()
            Me(Me.tableTblCheck.cod_socColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class QueryCheckRow
        Inherits Global.System.Data.DataRow
        
        Private tableQueryCheck As QueryCheckDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableQueryCheck = CType(Me.Table,QueryCheckDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property idcheck() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableQueryCheck.idcheckColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("La valeur pour la colonne 'idcheck' dans la table 'QueryCheck' est DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableQueryCheck.idcheckColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
