Option Strict Off
Option Explicit On

Partial Public Class SlipChecksDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TblCheckDataTable
        Inherits Global.System.Data.TypedTableBase(Of TblCheckRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idcheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idbancColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidbanc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property localiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlocalite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codagcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodagc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property numcheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumcheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property transcheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranscheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mntcheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmntcheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property datecheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatecheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property numbordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumbord
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property iduserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniduser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_socColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_soc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TblCheckRow
            Get
                Return CType(Me.Rows(index),TblCheckRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTblCheckRow(ByVal row As TblCheckRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTblCheckRow(ByVal parentTblBancRowByTblBancTblCheck As TblBancRow, ByVal localite As String, ByVal codagc As String, ByVal numcheck As String, ByVal transcheck As String, ByVal mntcheck As Decimal, ByVal datecheck As Date, ByVal parentTblBordereauRowByTblBordereauTblCheck As TblBordereauRow, ByVal parentTblUserRowByTblUserTblCheck As TblUserRow, ByVal parentTblSocieteRowByTblSocieteTblCheck As TblSocieteRow) As TblCheckRow
            Dim rowTblCheckRow As TblCheckRow = CType(Me.NewRow,TblCheckRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, localite, codagc, numcheck, transcheck, mntcheck, datecheck, Nothing, Nothing, Nothing}
            If (Not (parentTblBancRowByTblBancTblCheck) Is Nothing) Then
                columnValuesArray(1) = parentTblBancRowByTblBancTblCheck(0)
            End If
            If (Not (parentTblBordereauRowByTblBordereauTblCheck) Is Nothing) Then
                columnValuesArray(8) = parentTblBordereauRowByTblBordereauTblCheck(0)
            End If
            If (Not (parentTblUserRowByTblUserTblCheck) Is Nothing) Then
                columnValuesArray(9) = parentTblUserRowByTblUserTblCheck(0)
            End If
            If (Not (parentTblSocieteRowByTblSocieteTblCheck) Is Nothing) Then
                columnValuesArray(10) = parentTblSocieteRowByTblSocieteTblCheck(0)
            End If
            rowTblCheckRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTblCheckRow)
            Return rowTblCheckRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidcheck(ByVal idcheck As Integer) As TblCheckRow
            Return CType(Me.Rows.Find(New Object() {idcheck}),TblCheckRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TblCheckDataTable = CType(MyBase.Clone,TblCheckDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TblCheckDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidcheck = MyBase.Columns("idcheck")
            Me.columnidbanc = MyBase.Columns("idbanc")
            Me.columnlocalite = MyBase.Columns("localite")
            Me.columncodagc = MyBase.Columns("codagc")
            Me.columnnumcheck = MyBase.Columns("numcheck")
            Me.columntranscheck = MyBase.Columns("transcheck")
            Me.columnmntcheck = MyBase.Columns("mntcheck")
            Me.columndatecheck = MyBase.Columns("datecheck")
            Me.columnnumbord = MyBase.Columns("numbord")
            Me.columniduser = MyBase.Columns("iduser")
            Me.columncod_soc = MyBase.Columns("cod_soc")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidcheck = New Global.System.Data.DataColumn("idcheck", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcheck)
            Me.columnidbanc = New Global.System.Data.DataColumn("idbanc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidbanc)
            Me.columnlocalite = New Global.System.Data.DataColumn("localite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlocalite)
            Me.columncodagc = New Global.System.Data.DataColumn("codagc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncodagc)
            Me.columnnumcheck = New Global.System.Data.DataColumn("numcheck", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumcheck)
            Me.columntranscheck = New Global.System.Data.DataColumn("transcheck", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntranscheck)
            Me.columnmntcheck = New Global.System.Data.DataColumn("mntcheck", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmntcheck)
            Me.columndatecheck = New Global.System.Data.DataColumn("datecheck", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatecheck)
            Me.columnnumbord = New Global.System.Data.DataColumn("numbord", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumbord)
            Me.columniduser = New Global.System.Data.DataColumn("iduser", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columniduser)
            Me.columncod_soc = New Global.System.Data.DataColumn("cod_soc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_soc)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidcheck}, true))
            Me.columnidcheck.AutoIncrement = true
            Me.columnidcheck.AutoIncrementSeed = -1
            Me.columnidcheck.AutoIncrementStep = -1
            Me.columnidcheck.AllowDBNull = false
            Me.columnidcheck.Unique = true
            Me.columnlocalite.MaxLength = 50
            Me.columncodagc.MaxLength = 50
            Me.columnnumcheck.MaxLength = 100
            Me.columntranscheck.MaxLength = 100
            Me.columncod_soc.MaxLength = 5
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTblCheckRow() As TblCheckRow
            Return CType(Me.NewRow,TblCheckRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TblCheckRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TblCheckRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TblCheckRowChanged(Me, New TblCheckRowChangeEvent(CType(e.Row,TblCheckRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TblCheckRowChanging(Me, New TblCheckRowChangeEvent(CType(e.Row,TblCheckRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TblCheckRowDeleted(Me, New TblCheckRowChangeEvent(CType(e.Row,TblCheckRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TblCheckRowDeleting(Me, New TblCheckRowChangeEvent(CType(e.Row,TblCheckRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTblCheckRow(ByVal row As TblCheckRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As SlipChecksDataSet = New SlipChecksDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TblCheckDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class QueryCheckDataTable
        Inherits Global.System.Data.TypedTableBase(Of QueryCheckRow)
        
        Private columnidcheck As Global.System.Data.DataColumn
        
        Private columnidbanc As Global.System.Data.DataColumn
        
        Private columnlibbanc As Global.System.Data.DataColumn
        
        Private columnlogo_banc As Global.System.Data.DataColumn
        
        Private columnlocalite As Global.System.Data.DataColumn
        
        Private columncodagc As Global.System.Data.DataColumn
        
        Private columnnumcheck As Global.System.Data.DataColumn
        
        Private columntranscheck As Global.System.Data.DataColumn
        
        Private columnmntcheck As Global.System.Data.DataColumn
        
        Private columndatecheck As Global.System.Data.DataColumn
        
        Private columnnumbord As Global.System.Data.DataColumn
        
        Private columniduser As Global.System.Data.DataColumn
        
        Private columnUser_Login As Global.System.Data.DataColumn
        
        Private columncod_soc As Global.System.Data.DataColumn
        
        Private columnLib_Soc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "QueryCheck"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idcheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidcheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idbancColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidbanc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property libbancColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlibbanc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property logo_bancColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlogo_banc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property localiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlocalite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codagcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodagc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property numcheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumcheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property transcheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntranscheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property mntcheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmntcheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property datecheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndatecheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property numbordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumbord
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property iduserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columniduser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property User_LoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser_Login
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_socColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_soc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Lib_SocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLib_Soc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As QueryCheckRow
            Get
                Return CType(Me.Rows(index),QueryCheckRow)
            End Get
        End Property
        
        Public Event QueryCheckRowChanging As QueryCheckRowChangeEventHandler
        
        Public Event QueryCheckRowChanged As QueryCheckRowChangeEventHandler
        
        Public Event QueryCheckRowDeleting As QueryCheckRowChangeEventHandler
        
        Public Event QueryCheckRowDeleted As QueryCheckRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddQueryCheckRow(ByVal row As QueryCheckRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddQueryCheckRow(ByVal idbanc As Integer, ByVal libbanc As String, ByVal logo_banc() As Byte, ByVal localite As String, ByVal codagc As String, ByVal numcheck As String, ByVal transcheck As String, ByVal mntcheck As Decimal, ByVal datecheck As Date, ByVal numbord As Integer, ByVal iduser As Integer, ByVal User_Login As String, ByVal cod_soc As String, ByVal Lib_Soc As String) As QueryCheckRow
            Dim rowQueryCheckRow As QueryCheckRow = CType(Me.NewRow,QueryCheckRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, idbanc, libbanc, logo_banc, localite, codagc, numcheck, transcheck, mntcheck, datecheck, numbord, iduser, User_Login, cod_soc, Lib_Soc}
            rowQueryCheckRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowQueryCheckRow)
            Return rowQueryCheckRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As QueryCheckDataTable = CType(MyBase.Clone,QueryCheckDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New QueryCheckDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidcheck = MyBase.Columns("idcheck")
            Me.columnidbanc = MyBase.Columns("idbanc")
            Me.columnlibbanc = MyBase.Columns("libbanc")
            Me.columnlogo_banc = MyBase.Columns("logo_banc")
            Me.columnlocalite = MyBase.Columns("localite")
            Me.columncodagc = MyBase.Columns("codagc")
            Me.columnnumcheck = MyBase.Columns("numcheck")
            Me.columntranscheck = MyBase.Columns("transcheck")
            Me.columnmntcheck = MyBase.Columns("mntcheck")
            Me.columndatecheck = MyBase.Columns("datecheck")
            Me.columnnumbord = MyBase.Columns("numbord")
            Me.columniduser = MyBase.Columns("iduser")
            Me.columnUser_Login = MyBase.Columns("User_Login")
            Me.columncod_soc = MyBase.Columns("cod_soc")
            Me.columnLib_Soc = MyBase.Columns("Lib_Soc")
        End Sub
        
    End Class
    
End Class
