Option Strict Off
Option Explicit On

Partial Public Class SlipChecksDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TblLogoDataTable
        Inherits Global.System.Data.TypedTableBase(Of TblLogoRow)
        
        Private columnLogo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TblLogo"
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
        Public ReadOnly Property LogoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TblLogoRow
            Get
                Return CType(Me.Rows(index),TblLogoRow)
            End Get
        End Property
        
        Public Event TblLogoRowChanging As TblLogoRowChangeEventHandler
        
        Public Event TblLogoRowChanged As TblLogoRowChangeEventHandler
        
        Public Event TblLogoRowDeleting As TblLogoRowChangeEventHandler
        
        Public Event TblLogoRowDeleted As TblLogoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTblLogoRow(ByVal row As TblLogoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTblLogoRow(ByVal Logo() As Byte) As TblLogoRow
            Dim rowTblLogoRow As TblLogoRow = CType(Me.NewRow,TblLogoRow)
            Dim columnValuesArray() As Object = New Object() {Logo}
            rowTblLogoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTblLogoRow)
            Return rowTblLogoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TblLogoDataTable = CType(MyBase.Clone,TblLogoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TblLogoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnLogo = MyBase.Columns("Logo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnLogo = New Global.System.Data.DataColumn("Logo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogo)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTblLogoRow() As TblLogoRow
            Return CType(Me.NewRow,TblLogoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TblLogoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TblLogoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TblLogoRowChangedEvent) Is Nothing) Then
                RaiseEvent TblLogoRowChanged(Me, New TblLogoRowChangeEvent(CType(e.Row,TblLogoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TblLogoRowChangingEvent) Is Nothing) Then
                RaiseEvent TblLogoRowChanging(Me, New TblLogoRowChangeEvent(CType(e.Row,TblLogoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TblLogoRowDeletedEvent) Is Nothing) Then
                RaiseEvent TblLogoRowDeleted(Me, New TblLogoRowChangeEvent(CType(e.Row,TblLogoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TblLogoRowDeletingEvent) Is Nothing) Then
                RaiseEvent TblLogoRowDeleting(Me, New TblLogoRowChangeEvent(CType(e.Row,TblLogoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTblLogoRow(ByVal row As TblLogoRow)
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
            attribute2.FixedValue = "TblLogoDataTable"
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
    Partial Public Class TblSocieteDataTable
        Inherits Global.System.Data.TypedTableBase(Of TblSocieteRow)
        
        Private columncod_soc As Global.System.Data.DataColumn
        
        Private columnLib_Soc As Global.System.Data.DataColumn
        
        Private columnAdr_Soc As Global.System.Data.DataColumn
        
        Private columnTin As Global.System.Data.DataColumn
        
        Private columnTel_Soc As Global.System.Data.DataColumn
        
        Private columnFax_Soc As Global.System.Data.DataColumn
        
        Private columnMail_Soc As Global.System.Data.DataColumn
        
        Private columnResp_Soc As Global.System.Data.DataColumn
        
        Private columnville_soc As Global.System.Data.DataColumn
        
        Private columnLogo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TblSociete"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Adr_SocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdr_Soc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tel_SocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTel_Soc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Fax_SocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFax_Soc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mail_SocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMail_Soc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Resp_SocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResp_Soc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ville_socColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnville_soc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LogoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLogo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TblSocieteRow
            Get
                Return CType(Me.Rows(index),TblSocieteRow)
            End Get
        End Property
        
        Public Event TblSocieteRowChanging As TblSocieteRowChangeEventHandler
        
        Public Event TblSocieteRowChanged As TblSocieteRowChangeEventHandler
        
        Public Event TblSocieteRowDeleting As TblSocieteRowChangeEventHandler
        
        Public Event TblSocieteRowDeleted As TblSocieteRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTblSocieteRow(ByVal row As TblSocieteRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTblSocieteRow( _
                    ByVal cod_soc As String,  _
                    ByVal Lib_Soc As String,  _
                    ByVal Adr_Soc As String,  _
                    ByVal Tin As String,  _
                    ByVal Tel_Soc As String,  _
                    ByVal Fax_Soc As String,  _
                    ByVal Mail_Soc As String,  _
                    ByVal Resp_Soc As String,  _
                    ByVal ville_soc As String,  _
                    ByVal Logo() As Byte) As TblSocieteRow
            Dim rowTblSocieteRow As TblSocieteRow = CType(Me.NewRow,TblSocieteRow)
            Dim columnValuesArray() As Object = New Object() {cod_soc, Lib_Soc, Adr_Soc, Tin, Tel_Soc, Fax_Soc, Mail_Soc, Resp_Soc, ville_soc, Logo}
            rowTblSocieteRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTblSocieteRow)
            Return rowTblSocieteRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBycod_soc(ByVal cod_soc As String) As TblSocieteRow
            Return CType(Me.Rows.Find(New Object() {cod_soc}),TblSocieteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TblSocieteDataTable = CType(MyBase.Clone,TblSocieteDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TblSocieteDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncod_soc = MyBase.Columns("cod_soc")
            Me.columnLib_Soc = MyBase.Columns("Lib_Soc")
            Me.columnAdr_Soc = MyBase.Columns("Adr_Soc")
            Me.columnTin = MyBase.Columns("Tin")
            Me.columnTel_Soc = MyBase.Columns("Tel_Soc")
            Me.columnFax_Soc = MyBase.Columns("Fax_Soc")
            Me.columnMail_Soc = MyBase.Columns("Mail_Soc")
            Me.columnResp_Soc = MyBase.Columns("Resp_Soc")
            Me.columnville_soc = MyBase.Columns("ville_soc")
            Me.columnLogo = MyBase.Columns("Logo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncod_soc = New Global.System.Data.DataColumn("cod_soc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_soc)
            Me.columnLib_Soc = New Global.System.Data.DataColumn("Lib_Soc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLib_Soc)
            Me.columnAdr_Soc = New Global.System.Data.DataColumn("Adr_Soc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdr_Soc)
            Me.columnTin = New Global.System.Data.DataColumn("Tin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTin)
            Me.columnTel_Soc = New Global.System.Data.DataColumn("Tel_Soc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTel_Soc)
            Me.columnFax_Soc = New Global.System.Data.DataColumn("Fax_Soc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFax_Soc)
            Me.columnMail_Soc = New Global.System.Data.DataColumn("Mail_Soc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMail_Soc)
            Me.columnResp_Soc = New Global.System.Data.DataColumn("Resp_Soc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResp_Soc)
            Me.columnville_soc = New Global.System.Data.DataColumn("ville_soc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnville_soc)
            Me.columnLogo = New Global.System.Data.DataColumn("Logo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLogo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columncod_soc}, true))
            Me.columncod_soc.AllowDBNull = false
            Me.columncod_soc.Unique = true
            Me.columncod_soc.MaxLength = 5
            Me.columnLib_Soc.MaxLength = 255
            Me.columnAdr_Soc.MaxLength = 100
            Me.columnTin.MaxLength = 50
            Me.columnTel_Soc.MaxLength = 50
            Me.columnFax_Soc.MaxLength = 50
            Me.columnMail_Soc.MaxLength = 50
            Me.columnResp_Soc.MaxLength = 50
            Me.columnville_soc.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTblSocieteRow() As TblSocieteRow
            Return CType(Me.NewRow,TblSocieteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TblSocieteRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TblSocieteRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TblSocieteRowChangedEvent) Is Nothing) Then
                RaiseEvent TblSocieteRowChanged(Me, New TblSocieteRowChangeEvent(CType(e.Row,TblSocieteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TblSocieteRowChangingEvent) Is Nothing) Then
                RaiseEvent TblSocieteRowChanging(Me, New TblSocieteRowChangeEvent(CType(e.Row,TblSocieteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TblSocieteRowDeletedEvent) Is Nothing) Then
                RaiseEvent TblSocieteRowDeleted(Me, New TblSocieteRowChangeEvent(CType(e.Row,TblSocieteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TblSocieteRowDeletingEvent) Is Nothing) Then
                RaiseEvent TblSocieteRowDeleting(Me, New TblSocieteRowChangeEvent(CType(e.Row,TblSocieteRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTblSocieteRow(ByVal row As TblSocieteRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
