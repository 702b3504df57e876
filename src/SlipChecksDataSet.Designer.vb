Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("SlipChecksDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class SlipChecksDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableTblAgency As TblAgencyDataTable
    
    Private tableTblBanc As TblBancDataTable
    
    Private tableTblLogo As TblLogoDataTable
    
    Private tableTblSociete As TblSocieteDataTable
    
    Private tableTblUser As TblUserDataTable
    
    Private tableV_Agency As V_AgencyDataTable
    
    Private tableTblBordereau As TblBordereauDataTable
    
    Private tableTblCheck As TblCheckDataTable
    
    Private tableQueryCheck As QueryCheckDataTable
    
    Private tableV_Bordereau As V_BordereauDataTable
    
    Private relationTblBancTblAgency As Global.System.Data.DataRelation
    
    Private relationTblAgencyTblBordereau As Global.System.Data.DataRelation
    
    Private relationTblBancTblBordereau As Global.System.Data.DataRelation
    
    Private relationTblBancTblCheck As Global.System.Data.DataRelation
    
    Private relationTblBordereauTblCheck As Global.System.Data.DataRelation
    
    Private relationTblUserTblCheck As Global.System.Data.DataRelation
    
    Private relationTblSocieteTblBordereau As Global.System.Data.DataRelation
    
    Private relationTblSocieteTblCheck As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("TblAgency")) Is Nothing) Then
                MyBase.Tables.Add(New TblAgencyDataTable(ds.Tables("TblAgency")))
            End If
            If (Not (ds.Tables("TblBanc")) Is Nothing) Then
                MyBase.Tables.Add(New TblBancDataTable(ds.Tables("TblBanc")))
            End If
            If (Not (ds.Tables("TblLogo")) Is Nothing) Then
                MyBase.Tables.Add(New TblLogoDataTable(ds.Tables("TblLogo")))
            End If
            If (Not (ds.Tables("TblSociete")) Is Nothing) Then
                MyBase.Tables.Add(New TblSocieteDataTable(ds.Tables("TblSociete")))
            End If
            If (Not (ds.Tables("TblUser")) Is Nothing) Then
                MyBase.Tables.Add(New TblUserDataTable(ds.Tables("TblUser")))
            End If
            If (Not (ds.Tables("V_Agency")) Is Nothing) Then
                MyBase.Tables.Add(New V_AgencyDataTable(ds.Tables("V_Agency")))
            End If
            If (Not (ds.Tables("TblBordereau")) Is Nothing) Then
                MyBase.Tables.Add(New TblBordereauDataTable(ds.Tables("TblBordereau")))
            End If
            If (Not (ds.Tables("TblCheck")) Is Nothing) Then
                MyBase.Tables.Add(New TblCheckDataTable(ds.Tables("TblCheck")))
            End If
            If (Not (ds.Tables("QueryCheck")) Is Nothing) Then
                MyBase.Tables.Add(New QueryCheckDataTable(ds.Tables("QueryCheck")))
            End If
            If (Not (ds.Tables("V_Bordereau")) Is Nothing) Then
                MyBase.Tables.Add(New V_BordereauDataTable(ds.Tables("V_Bordereau")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblAgency() As TblAgencyDataTable
        Get
            Return Me.tableTblAgency
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblBanc() As TblBancDataTable
        Get
            Return Me.tableTblBanc
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblLogo() As TblLogoDataTable
        Get
            Return Me.tableTblLogo
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblSociete() As TblSocieteDataTable
        Get
            Return Me.tableTblSociete
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblUser() As TblUserDataTable
        Get
            Return Me.tableTblUser
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property V_Agency() As V_AgencyDataTable
        Get
            Return Me.tableV_Agency
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblBordereau() As TblBordereauDataTable
        Get
            Return Me.tableTblBordereau
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblCheck() As TblCheckDataTable
        Get
            Return Me.tableTblCheck
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property QueryCheck() As QueryCheckDataTable
        Get
            Return Me.tableQueryCheck
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property V_Bordereau() As V_BordereauDataTable
        Get
            Return Me.tableV_Bordereau
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As SlipChecksDataSet = CType(MyBase.Clone,SlipChecksDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("TblAgency")) Is Nothing) Then
                MyBase.Tables.Add(New TblAgencyDataTable(ds.Tables("TblAgency")))
            End If
            If (Not (ds.Tables("TblBanc")) Is Nothing) Then
                MyBase.Tables.Add(New TblBancDataTable(ds.Tables("TblBanc")))
            End If
            If (Not (ds.Tables("TblLogo")) Is Nothing) Then
                MyBase.Tables.Add(New TblLogoDataTable(ds.Tables("TblLogo")))
            End If
            If (Not (ds.Tables("TblSociete")) Is Nothing) Then
                MyBase.Tables.Add(New TblSocieteDataTable(ds.Tables("TblSociete")))
            End If
            If (Not (ds.Tables("TblUser")) Is Nothing) Then
                MyBase.Tables.Add(New TblUserDataTable(ds.Tables("TblUser")))
            End If
            If (Not (ds.Tables("V_Agency")) Is Nothing) Then
                MyBase.Tables.Add(New V_AgencyDataTable(ds.Tables("V_Agency")))
            End If
            If (Not (ds.Tables("TblBordereau")) Is Nothing) Then
                MyBase.Tables.Add(New TblBordereauDataTable(ds.Tables("TblBordereau")))
            End If
            If (Not (ds.Tables("TblCheck")) Is Nothing) Then
                MyBase.Tables.Add(New TblCheckDataTable(ds.Tables("TblCheck")))
            End If
            If (Not (ds.Tables("QueryCheck")) Is Nothing) Then
                MyBase.Tables.Add(New QueryCheckDataTable(ds.Tables("QueryCheck")))
            End If
            If (Not (ds.Tables("V_Bordereau")) Is Nothing) Then
                MyBase.Tables.Add(New V_BordereauDataTable(ds.Tables("V_Bordereau")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTblAgency = CType(MyBase.Tables("TblAgency"),TblAgencyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblAgency) Is Nothing) Then
                Me.tableTblAgency.InitVars
            End If
        End If
        Me.tableTblBanc = CType(MyBase.Tables("TblBanc"),TblBancDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblBanc) Is Nothing) Then
                Me.tableTblBanc.InitVars
            End If
        End If
        Me.tableTblLogo = CType(MyBase.Tables("TblLogo"),TblLogoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblLogo) Is Nothing) Then
                Me.tableTblLogo.InitVars
            End If
        End If
        Me.tableTblSociete = CType(MyBase.Tables("TblSociete"),TblSocieteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblSociete) Is Nothing) Then
                Me.tableTblSociete.InitVars
            End If
        End If
        Me.tableTblUser = CType(MyBase.Tables("TblUser"),TblUserDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblUser) Is Nothing) Then
                Me.tableTblUser.InitVars
            End If
        End If
        Me.tableV_Agency = CType(MyBase.Tables("V_Agency"),V_AgencyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_Agency) Is Nothing) Then
                Me.tableV_Agency.InitVars
            End If
        End If
        Me.tableTblBordereau = CType(MyBase.Tables("TblBordereau"),TblBordereauDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblBordereau) Is Nothing) Then
                Me.tableTblBordereau.InitVars
            End If
        End If
        Me.tableTblCheck = CType(MyBase.Tables("TblCheck"),TblCheckDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblCheck) Is Nothing) Then
                Me.tableTblCheck.InitVars
            End If
        End If
        Me.tableQueryCheck = CType(MyBase.Tables("QueryCheck"),QueryCheckDataTable)
        If (initTable = true) Then
            If (Not (Me.tableQueryCheck) Is Nothing) Then
                Me.tableQueryCheck.InitVars
            End If
        End If
        Me.tableV_Bordereau = CType(MyBase.Tables("V_Bordereau"),V_BordereauDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_Bordereau) Is Nothing) Then
                Me.tableV_Bordereau.InitVars
            End If
        End If
        Me.relationTblBancTblAgency = Me.Relations("TblBancTblAgency")
        Me.relationTblAgencyTblBordereau = Me.Relations("TblAgencyTblBordereau")
        Me.relationTblBancTblBordereau = Me.Relations("TblBancTblBordereau")
        Me.relationTblBancTblCheck = Me.Relations("TblBancTblCheck")
        Me.relationTblBordereauTblCheck = Me.Relations("TblBordereauTblCheck")
        Me.relationTblUserTblCheck = Me.Relations("TblUserTblCheck")
        Me.relationTblSocieteTblBordereau = Me.Relations("TblSocieteTblBordereau")
        Me.relationTblSocieteTblCheck = Me.Relations("TblSocieteTblCheck")
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "SlipChecksDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/SlipChecksDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTblAgency = New TblAgencyDataTable()
        MyBase.Tables.Add(Me.tableTblAgency)
        Me.tableTblBanc = New TblBancDataTable()
        MyBase.Tables.Add(Me.tableTblBanc)
        Me.tableTblLogo = New TblLogoDataTable()
        MyBase.Tables.Add(Me.tableTblLogo)
        Me.tableTblSociete = New TblSocieteDataTable()
        MyBase.Tables.Add(Me.tableTblSociete)
        Me.tableTblUser = New TblUserDataTable()
        MyBase.Tables.Add(Me.tableTblUser)
        Me.tableV_Agency = New V_AgencyDataTable()
        MyBase.Tables.Add(Me.tableV_Agency)
        Me.tableTblBordereau = New TblBordereauDataTable()
        MyBase.Tables.Add(Me.tableTblBordereau)
        Me.tableTblCheck = New TblCheckDataTable()
        MyBase.Tables.Add(Me.tableTblCheck)
        Me.tableQueryCheck = New QueryCheckDataTable()
        MyBase.Tables.Add(Me.tableQueryCheck)
        Me.tableV_Bordereau = New V_BordereauDataTable()
        MyBase.Tables.Add(Me.tableV_Bordereau)
        Me.relationTblBancTblAgency = New Global.System.Data.DataRelation("TblBancTblAgency", New Global.System.Data.DataColumn() {Me.tableTblBanc.idbancColumn}, New Global.System.Data.DataColumn() {Me.tableTblAgency.idbancColumn}, false)
        Me.Relations.Add(Me.relationTblBancTblAgency)
        Me.relationTblAgencyTblBordereau = New Global.System.Data.DataRelation("TblAgencyTblBordereau", New Global.System.Data.DataColumn() {Me.tableTblAgency.idagcColumn}, New Global.System.Data.DataColumn() {Me.tableTblBordereau.idagcColumn}, false)
        Me.Relations.Add(Me.relationTblAgencyTblBordereau)
        Me.relationTblBancTblBordereau = New Global.System.Data.DataRelation("TblBancTblBordereau", New Global.System.Data.DataColumn() {Me.tableTblBanc.idbancColumn}, New Global.System.Data.DataColumn() {Me.tableTblBordereau.idbancColumn}, false)
        Me.Relations.Add(Me.relationTblBancTblBordereau)
        Me.relationTblBancTblCheck = New Global.System.Data.DataRelation("TblBancTblCheck", New Global.System.Data.DataColumn() {Me.tableTblBanc.idbancColumn}, New Global.System.Data.DataColumn() {Me.tableTblCheck.idbancColumn}, false)
        Me.Relations.Add(Me.relationTblBancTblCheck)
        Me.relationTblBordereauTblCheck = New Global.System.Data.DataRelation("TblBordereauTblCheck", New Global.System.Data.DataColumn() {Me.tableTblBordereau.numbordColumn}, New Global.System.Data.DataColumn() {Me.tableTblCheck.numbordColumn}, false)
        Me.Relations.Add(Me.relationTblBordereauTblCheck)
        Me.relationTblUserTblCheck = New Global.System.Data.DataRelation("TblUserTblCheck", New Global.System.Data.DataColumn() {Me.tableTblUser.IDUserColumn}, New Global.System.Data.DataColumn() {Me.tableTblCheck.iduserColumn}, false)
        Me.Relations.Add(Me.relationTblUserTblCheck)
        Me.relationTblSocieteTblBordereau = New Global.System.Data.DataRelation("TblSocieteTblBordereau", New Global.System.Data.DataColumn() {Me.tableTblSociete.cod_socColumn}, New Global.System.Data.DataColumn() {Me.tableTblBordereau.cod_socColumn}, false)
        Me.Relations.Add(Me.relationTblSocieteTblBordereau)
        Me.relationTblSocieteTblCheck = New Global.System.Data.DataRelation("TblSocieteTblCheck", New Global.System.Data.DataColumn() {Me.tableTblSociete.cod_socColumn}, New Global.System.Data.DataColumn() {Me.tableTblCheck.cod_socColumn}, false)
        Me.Relations.Add(Me.relationTblSocieteTblCheck)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTblAgency() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTblBanc() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTblLogo() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTblSociete() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTblUser() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeV_Agency() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTblBordereau() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTblCheck() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeQueryCheck() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeV_Bordereau() As Boolean
        Return false
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As SlipChecksDataSet = New SlipChecksDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TblAgencyDataTable
        Inherits Global.System.Data.TypedTableBase(Of TblAgencyRow)
        
        Private columnidagc As Global.System.Data.DataColumn
        
        Private columnlib_agc As Global.System.Data.DataColumn
        
        Private columnidbanc As Global.System.Data.DataColumn
        
        Private columnadr_agc As Global.System.Data.DataColumn
        
        Private columncod_devise As Global.System.Data.DataColumn
        
        Private columnrib As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TblAgency"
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
        Public ReadOnly Property idagcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidagc
            End Get
        End Property

        Public Event TblAgencyRowChanging As TblAgencyRowChangeEventHandler
        
        Public Event TblAgencyRowChanged As TblAgencyRowChangeEventHandler
        
        Public Event TblAgencyRowDeleting As TblAgencyRowChangeEventHandler
        
        Public Event TblAgencyRowDeleted As TblAgencyRowChangeEventHandler
        
    End Class
    
End Class
