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
    Public Class TblAgencyDataTable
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
        
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lib_agcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlib_agc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idbancColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidbanc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property adr_agcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadr_agc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_deviseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_devise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrib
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TblAgencyRow
            Get
                Return CType(Me.Rows(index),TblAgencyRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTblAgencyRow(ByVal row As TblAgencyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTblAgencyRow(ByVal lib_agc As String, ByVal parentTblBancRowByTblBancTblAgency As TblBancRow, ByVal adr_agc As String, ByVal cod_devise As String, ByVal rib As String) As TblAgencyRow
            Dim rowTblAgencyRow As TblAgencyRow = CType(Me.NewRow,TblAgencyRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, lib_agc, Nothing, adr_agc, cod_devise, rib}
            If (Not (parentTblBancRowByTblBancTblAgency) Is Nothing) Then
                columnValuesArray(2) = parentTblBancRowByTblBancTblAgency(0)
            End If
            rowTblAgencyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTblAgencyRow)
            Return rowTblAgencyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidagc(ByVal idagc As Integer) As TblAgencyRow
            Return CType(Me.Rows.Find(New Object() {idagc}),TblAgencyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TblAgencyDataTable = CType(MyBase.Clone,TblAgencyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TblAgencyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidagc = MyBase.Columns("idagc")
            Me.columnlib_agc = MyBase.Columns("lib_agc")
            Me.columnidbanc = MyBase.Columns("idbanc")
            Me.columnadr_agc = MyBase.Columns("adr_agc")
            Me.columncod_devise = MyBase.Columns("cod_devise")
            Me.columnrib = MyBase.Columns("rib")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidagc = New Global.System.Data.DataColumn("idagc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidagc)
            Me.columnlib_agc = New Global.System.Data.DataColumn("lib_agc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlib_agc)
            Me.columnidbanc = New Global.System.Data.DataColumn("idbanc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidbanc)
            Me.columnadr_agc = New Global.System.Data.DataColumn("adr_agc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadr_agc)
            Me.columncod_devise = New Global.System.Data.DataColumn("cod_devise", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_devise)
            Me.columnrib = New Global.System.Data.DataColumn("rib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrib)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidagc}, true))
            Me.columnidagc.AutoIncrement = true
            Me.columnidagc.AutoIncrementSeed = -1
            Me.columnidagc.AutoIncrementStep = -1
            Me.columnidagc.AllowDBNull = false
            Me.columnidagc.Unique = true
            Me.columnlib_agc.MaxLength = 100
            Me.columnadr_agc.MaxLength = 100
            Me.columncod_devise.MaxLength = 20
            Me.columnrib.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTblAgencyRow() As TblAgencyRow
            Return CType(Me.NewRow,TblAgencyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TblAgencyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TblAgencyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TblAgencyRowChangedEvent) Is Nothing) Then
                RaiseEvent TblAgencyRowChanged(Me, New TblAgencyRowChangeEvent(CType(e.Row,TblAgencyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TblAgencyRowChangingEvent) Is Nothing) Then
                RaiseEvent TblAgencyRowChanging(Me, New TblAgencyRowChangeEvent(CType(e.Row,TblAgencyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TblAgencyRowDeletedEvent) Is Nothing) Then
                RaiseEvent TblAgencyRowDeleted(Me, New TblAgencyRowChangeEvent(CType(e.Row,TblAgencyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TblAgencyRowDeletingEvent) Is Nothing) Then
                RaiseEvent TblAgencyRowDeleting(Me, New TblAgencyRowChangeEvent(CType(e.Row,TblAgencyRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTblAgencyRow(ByVal row As TblAgencyRow)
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
            attribute2.FixedValue = "TblAgencyDataTable"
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
    Public Class V_AgencyRow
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class TblBancDataTable
        Inherits Global.System.Data.TypedTableBase(Of TblBancRow)
        
        Private columnidbanc As Global.System.Data.DataColumn
        
        Private columnlibbanc As Global.System.Data.DataColumn
        
        Private columnlogo_banc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TblBanc"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TblBancRow
            Get
                Return CType(Me.Rows(index),TblBancRow)
            End Get
        End Property
        
        Public Event TblBancRowChanging As TblBancRowChangeEventHandler
        
        Public Event TblBancRowChanged As TblBancRowChangeEventHandler
        
        Public Event TblBancRowDeleting As TblBancRowChangeEventHandler
        
        Public Event TblBancRowDeleted As TblBancRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTblBancRow(ByVal row As TblBancRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTblBancRow(ByVal libbanc As String, ByVal logo_banc() As Byte) As TblBancRow
            Dim rowTblBancRow As TblBancRow = CType(Me.NewRow,TblBancRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, libbanc, logo_banc}
            rowTblBancRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTblBancRow)
            Return rowTblBancRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByidbanc(ByVal idbanc As Integer) As TblBancRow
            Return CType(Me.Rows.Find(New Object() {idbanc}),TblBancRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TblBancDataTable = CType(MyBase.Clone,TblBancDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TblBancDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidbanc = MyBase.Columns("idbanc")
            Me.columnlibbanc = MyBase.Columns("libbanc")
            Me.columnlogo_banc = MyBase.Columns("logo_banc")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidbanc = New Global.System.Data.DataColumn("idbanc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidbanc)
            Me.columnlibbanc = New Global.System.Data.DataColumn("libbanc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlibbanc)
            Me.columnlogo_banc = New Global.System.Data.DataColumn("logo_banc", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlogo_banc)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidbanc}, true))
            Me.columnidbanc.AutoIncrement = true
            Me.columnidbanc.AutoIncrementSeed = -1
            Me.columnidbanc.AutoIncrementStep = -1
            Me.columnidbanc.AllowDBNull = false
            Me.columnidbanc.Unique = true
            Me.columnlibbanc.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTblBancRow() As TblBancRow
            Return CType(Me.NewRow,TblBancRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TblBancRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TblBancRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TblBancRowChangedEvent) Is Nothing) Then
                RaiseEvent TblBancRowChanged(Me, New TblBancRowChangeEvent(CType(e.Row,TblBancRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TblBancRowChangingEvent) Is Nothing) Then
                RaiseEvent TblBancRowChanging(Me, New TblBancRowChangeEvent(CType(e.Row,TblBancRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TblBancRowDeletedEvent) Is Nothing) Then
                RaiseEvent TblBancRowDeleted(Me, New TblBancRowChangeEvent(CType(e.Row,TblBancRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TblBancRowDeletingEvent) Is Nothing) Then
                RaiseEvent TblBancRowDeleting(Me, New TblBancRowChangeEvent(CType(e.Row,TblBancRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTblBancRow(ByVal row As TblBancRow)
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
            attribute2.FixedValue = "TblBancDataTable"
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
    Public Class TblSocieteDataTable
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
            attribute2.FixedValue = "TblSocieteDataTable"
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
    Public Class TblUserDataTable
        Inherits Global.System.Data.TypedTableBase(Of TblUserRow)
        
        Private columnIDUser As Global.System.Data.DataColumn
        
        Private columnUser_Login As Global.System.Data.DataColumn
        
        Private columnPass As Global.System.Data.DataColumn
        
        Private columnTy_pe As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TblUser"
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
        Public ReadOnly Property IDUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property User_LoginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUser_Login
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PassColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPass
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ty_peColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTy_pe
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TblUserRow
            Get
                Return CType(Me.Rows(index),TblUserRow)
            End Get
        End Property
        
        Public Event TblUserRowChanging As TblUserRowChangeEventHandler
        
        Public Event TblUserRowChanged As TblUserRowChangeEventHandler
        
        Public Event TblUserRowDeleting As TblUserRowChangeEventHandler
        
        Public Event TblUserRowDeleted As TblUserRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTblUserRow(ByVal row As TblUserRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTblUserRow(ByVal User_Login As String, ByVal Pass As String, ByVal Ty_pe As String) As TblUserRow
            Dim rowTblUserRow As TblUserRow = CType(Me.NewRow,TblUserRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, User_Login, Pass, Ty_pe}
            rowTblUserRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTblUserRow)
            Return rowTblUserRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDUser(ByVal IDUser As Integer) As TblUserRow
            Return CType(Me.Rows.Find(New Object() {IDUser}),TblUserRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TblUserDataTable = CType(MyBase.Clone,TblUserDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TblUserDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDUser = MyBase.Columns("IDUser")
            Me.columnUser_Login = MyBase.Columns("User_Login")
            Me.columnPass = MyBase.Columns("Pass")
            Me.columnTy_pe = MyBase.Columns("Ty_pe")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDUser = New Global.System.Data.DataColumn("IDUser", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDUser)
            Me.columnUser_Login = New Global.System.Data.DataColumn("User_Login", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser_Login)
            Me.columnPass = New Global.System.Data.DataColumn("Pass", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPass)
            Me.columnTy_pe = New Global.System.Data.DataColumn("Ty_pe", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTy_pe)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDUser}, true))
            Me.columnIDUser.AutoIncrement = true
            Me.columnIDUser.AutoIncrementSeed = -1
            Me.columnIDUser.AutoIncrementStep = -1
            Me.columnIDUser.AllowDBNull = false
            Me.columnIDUser.Unique = true
            Me.columnUser_Login.MaxLength = 255
            Me.columnPass.MaxLength = 255
            Me.columnTy_pe.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTblUserRow() As TblUserRow
            Return CType(Me.NewRow,TblUserRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TblUserRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TblUserRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TblUserRowChangedEvent) Is Nothing) Then
                RaiseEvent TblUserRowChanged(Me, New TblUserRowChangeEvent(CType(e.Row,TblUserRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TblUserRowChangingEvent) Is Nothing) Then
                RaiseEvent TblUserRowChanging(Me, New TblUserRowChangeEvent(CType(e.Row,TblUserRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TblUserRowDeletedEvent) Is Nothing) Then
                RaiseEvent TblUserRowDeleted(Me, New TblUserRowChangeEvent(CType(e.Row,TblUserRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TblUserRowDeletingEvent) Is Nothing) Then
                RaiseEvent TblUserRowDeleting(Me, New TblUserRowChangeEvent(CType(e.Row,TblUserRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTblUserRow(ByVal row As TblUserRow)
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
            attribute2.FixedValue = "TblUserDataTable"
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
    Public Class V_AgencyDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_AgencyRow)
        
        Private columnidagc As Global.System.Data.DataColumn
        
        Private columnlib_agc As Global.System.Data.DataColumn
        
        Private columnidbanc As Global.System.Data.DataColumn
        
        Private columnlibbanc As Global.System.Data.DataColumn
        
        Private columnlogo_banc As Global.System.Data.DataColumn
        
        Private columnadr_agc As Global.System.Data.DataColumn
        
        Private columncod_devise As Global.System.Data.DataColumn
        
        Private columnrib As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "V_Agency"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lib_agcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlib_agc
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
        Public ReadOnly Property adr_agcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadr_agc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_deviseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_devise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrib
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As V_AgencyRow
            Get
                Return CType(Me.Rows(index),V_AgencyRow)
            End Get
        End Property
        
        Public Event V_AgencyRowChanging As V_AgencyRowChangeEventHandler
        
        Public Event V_AgencyRowChanged As V_AgencyRowChangeEventHandler
        
        Public Event V_AgencyRowDeleting As V_AgencyRowChangeEventHandler
        
        Public Event V_AgencyRowDeleted As V_AgencyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddV_AgencyRow(ByVal row As V_AgencyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddV_AgencyRow(ByVal lib_agc As String, ByVal idbanc As Integer, ByVal libbanc As String, ByVal logo_banc() As Byte, ByVal adr_agc As String, ByVal cod_devise As String, ByVal rib As String) As V_AgencyRow
            Dim rowV_AgencyRow As V_AgencyRow = CType(Me.NewRow,V_AgencyRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, lib_agc, idbanc, libbanc, logo_banc, adr_agc, cod_devise, rib}
            rowV_AgencyRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowV_AgencyRow)
            Return rowV_AgencyRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As V_AgencyDataTable = CType(MyBase.Clone,V_AgencyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New V_AgencyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnidagc = MyBase.Columns("idagc")
            Me.columnlib_agc = MyBase.Columns("lib_agc")
            Me.columnidbanc = MyBase.Columns("idbanc")
            Me.columnlibbanc = MyBase.Columns("libbanc")
            Me.columnlogo_banc = MyBase.Columns("logo_banc")
            Me.columnadr_agc = MyBase.Columns("adr_agc")
            Me.columncod_devise = MyBase.Columns("cod_devise")
            Me.columnrib = MyBase.Columns("rib")
        End Sub
        
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidagc = New Global.System.Data.DataColumn("idagc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidagc)
            Me.columnlib_agc = New Global.System.Data.DataColumn("lib_agc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlib_agc)
            Me.columnidbanc = New Global.System.Data.DataColumn("idbanc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidbanc)
            Me.columnlibbanc = New Global.System.Data.DataColumn("libbanc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlibbanc)
            Me.columnlogo_banc = New Global.System.Data.DataColumn("logo_banc", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlogo_banc)
            Me.columnadr_agc = New Global.System.Data.DataColumn("adr_agc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadr_agc)
            Me.columncod_devise = New Global.System.Data.DataColumn("cod_devise", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_devise)
            Me.columnrib = New Global.System.Data.DataColumn("rib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrib)
            Me.columnidagc.AutoIncrement = true
            Me.columnidagc.AutoIncrementSeed = -1
            Me.columnidagc.AutoIncrementStep = -1
            Me.columnlib_agc.MaxLength = 100
            Me.columnlibbanc.MaxLength = 50
            Me.columnadr_agc.MaxLength = 100
            Me.columncod_devise.MaxLength = 20
            Me.columnrib.MaxLength = 30
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewV_AgencyRow() As V_AgencyRow
            Return CType(Me.NewRow,V_AgencyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New V_AgencyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(V_AgencyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent V_AgencyRowChanged(Me, New V_AgencyRowChangeEvent(CType(e.Row,V_AgencyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent V_AgencyRowChanging(Me, New V_AgencyRowChangeEvent(CType(e.Row,V_AgencyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent V_AgencyRowDeleted(Me, New V_AgencyRowChangeEvent(CType(e.Row,V_AgencyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent V_AgencyRowDeleting(Me, New V_AgencyRowChangeEvent(CType(e.Row,V_AgencyRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveV_AgencyRow(ByVal row As V_AgencyRow)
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
            attribute2.FixedValue = "V_AgencyDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class TblBordereauDataTable
        Inherits Global.System.Data.TypedTableBase(Of TblBordereauRow)
        
        Private columnnumbord As Global.System.Data.DataColumn
        
        Private columndateremise As Global.System.Data.DataColumn
        
        Private columntotalbord As Global.System.Data.DataColumn
        
        Private columnnbrcheck As Global.System.Data.DataColumn
        
        Private columnidbanc As Global.System.Data.DataColumn
        
        Private columnidagc As Global.System.Data.DataColumn
        
        Private columncod_soc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TblBordereau"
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
        Public ReadOnly Property numbordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumbord
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dateremiseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndateremise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property totalbordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotalbord
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nbrcheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnbrcheck
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idbancColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidbanc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idagcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidagc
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TblBordereauRow
            Get
                Return CType(Me.Rows(index),TblBordereauRow)
            End Get
        End Property
        
        Public Event TblBordereauRowChanging As TblBordereauRowChangeEventHandler
        
        Public Event TblBordereauRowChanged As TblBordereauRowChangeEventHandler
        
        Public Event TblBordereauRowDeleting As TblBordereauRowChangeEventHandler
        
        Public Event TblBordereauRowDeleted As TblBordereauRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTblBordereauRow(ByVal row As TblBordereauRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTblBordereauRow(ByVal numbord As Integer, ByVal dateremise As Date, ByVal totalbord As Decimal, ByVal nbrcheck As Integer, ByVal parentTblBancRowByTblBancTblBordereau As TblBancRow, ByVal parentTblAgencyRowByTblAgencyTblBordereau As TblAgencyRow, ByVal parentTblSocieteRowByTblSocieteTblBordereau As TblSocieteRow) As TblBordereauRow
            Dim rowTblBordereauRow As TblBordereauRow = CType(Me.NewRow,TblBordereauRow)
            Dim columnValuesArray() As Object = New Object() {numbord, dateremise, totalbord, nbrcheck, Nothing, Nothing, Nothing}
            If (Not (parentTblBancRowByTblBancTblBordereau) Is Nothing) Then
                columnValuesArray(4) = parentTblBancRowByTblBancTblBordereau(0)
            End If
            If (Not (parentTblAgencyRowByTblAgencyTblBordereau) Is Nothing) Then
                columnValuesArray(5) = parentTblAgencyRowByTblAgencyTblBordereau(0)
            End If
            If (Not (parentTblSocieteRowByTblSocieteTblBordereau) Is Nothing) Then
                columnValuesArray(6) = parentTblSocieteRowByTblSocieteTblBordereau(0)
            End If
            rowTblBordereauRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTblBordereauRow)
            Return rowTblBordereauRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBynumbord(ByVal numbord As Integer) As TblBordereauRow
            Return CType(Me.Rows.Find(New Object() {numbord}),TblBordereauRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TblBordereauDataTable = CType(MyBase.Clone,TblBordereauDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TblBordereauDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnnumbord = MyBase.Columns("numbord")
            Me.columndateremise = MyBase.Columns("dateremise")
            Me.columntotalbord = MyBase.Columns("totalbord")
            Me.columnnbrcheck = MyBase.Columns("nbrcheck")
            Me.columnidbanc = MyBase.Columns("idbanc")
            Me.columnidagc = MyBase.Columns("idagc")
            Me.columncod_soc = MyBase.Columns("cod_soc")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnnumbord = New Global.System.Data.DataColumn("numbord", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumbord)
            Me.columndateremise = New Global.System.Data.DataColumn("dateremise", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndateremise)
            Me.columntotalbord = New Global.System.Data.DataColumn("totalbord", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotalbord)
            Me.columnnbrcheck = New Global.System.Data.DataColumn("nbrcheck", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnbrcheck)
            Me.columnidbanc = New Global.System.Data.DataColumn("idbanc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidbanc)
            Me.columnidagc = New Global.System.Data.DataColumn("idagc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidagc)
            Me.columncod_soc = New Global.System.Data.DataColumn("cod_soc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_soc)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnnumbord}, true))
            Me.columnnumbord.AllowDBNull = false
            Me.columnnumbord.Unique = true
            Me.columncod_soc.MaxLength = 5
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTblBordereauRow() As TblBordereauRow
            Return CType(Me.NewRow,TblBordereauRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TblBordereauRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TblBordereauRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TblBordereauRowChanged(Me, New TblBordereauRowChangeEvent(CType(e.Row,TblBordereauRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TblBordereauRowChanging(Me, New TblBordereauRowChangeEvent(CType(e.Row,TblBordereauRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TblBordereauRowDeleted(Me, New TblBordereauRowChangeEvent(CType(e.Row,TblBordereauRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TblBordereauRowDeleting(Me, New TblBordereauRowChangeEvent(CType(e.Row,TblBordereauRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTblBordereauRow(ByVal row As TblBordereauRow)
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
            attribute2.FixedValue = "TblBordereauDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class TblCheckDataTable
        Inherits Global.System.Data.TypedTableBase(Of TblCheckRow)
        
        Private columnidcheck As Global.System.Data.DataColumn
        
        Private columnidbanc As Global.System.Data.DataColumn
        
        Private columnlocalite As Global.System.Data.DataColumn
        
        Private columncodagc As Global.System.Data.DataColumn
        
        Private columnnumcheck As Global.System.Data.DataColumn
        
        Private columntranscheck As Global.System.Data.DataColumn
        
        Private columnmntcheck As Global.System.Data.DataColumn
        
        Private columndatecheck As Global.System.Data.DataColumn
        
        Private columnnumbord As Global.System.Data.DataColumn
        
        Private columniduser As Global.System.Data.DataColumn
        
        Private columncod_soc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TblCheck"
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
        
        Public Event TblCheckRowChanging As TblCheckRowChangeEventHandler
        
        Public Event TblCheckRowChanged As TblCheckRowChangeEventHandler
        
        Public Event TblCheckRowDeleting As TblCheckRowChangeEventHandler
        
        Public Event TblCheckRowDeleted As TblCheckRowChangeEventHandler
        
        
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
    Public Class QueryCheckDataTable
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
        
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnidcheck = New Global.System.Data.DataColumn("idcheck", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidcheck)
            Me.columnidbanc = New Global.System.Data.DataColumn("idbanc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidbanc)
            Me.columnlibbanc = New Global.System.Data.DataColumn("libbanc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlibbanc)
            Me.columnlogo_banc = New Global.System.Data.DataColumn("logo_banc", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlogo_banc)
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
            Me.columnUser_Login = New Global.System.Data.DataColumn("User_Login", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUser_Login)
            Me.columncod_soc = New Global.System.Data.DataColumn("cod_soc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_soc)
            Me.columnLib_Soc = New Global.System.Data.DataColumn("Lib_Soc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLib_Soc)
            Me.columnidcheck.AutoIncrement = true
            Me.columnidcheck.AutoIncrementSeed = -1
            Me.columnidcheck.AutoIncrementStep = -1
            Me.columnlibbanc.MaxLength = 50
            Me.columnlocalite.MaxLength = 50
            Me.columncodagc.MaxLength = 50
            Me.columnnumcheck.MaxLength = 100
            Me.columntranscheck.MaxLength = 100
            Me.columnUser_Login.MaxLength = 255
            Me.columncod_soc.MaxLength = 5
            Me.columnLib_Soc.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewQueryCheckRow() As QueryCheckRow
            Return CType(Me.NewRow,QueryCheckRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New QueryCheckRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(QueryCheckRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent QueryCheckRowChanged(Me, New QueryCheckRowChangeEvent(CType(e.Row,QueryCheckRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent QueryCheckRowChanging(Me, New QueryCheckRowChangeEvent(CType(e.Row,QueryCheckRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent QueryCheckRowDeleted(Me, New QueryCheckRowChangeEvent(CType(e.Row,QueryCheckRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent QueryCheckRowDeleting(Me, New QueryCheckRowChangeEvent(CType(e.Row,QueryCheckRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveQueryCheckRow(ByVal row As QueryCheckRow)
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
            attribute2.FixedValue = "QueryCheckDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class V_BordereauDataTable
        Inherits Global.System.Data.TypedTableBase(Of V_BordereauRow)
        
        Private columnnumbord As Global.System.Data.DataColumn
        
        Private columndateremise As Global.System.Data.DataColumn
        
        Private columntotalbord As Global.System.Data.DataColumn
        
        Private columnnbrcheck As Global.System.Data.DataColumn
        
        Private columnidbanc As Global.System.Data.DataColumn
        
        Private columnlibbanc As Global.System.Data.DataColumn
        
        Private columnlogo_banc As Global.System.Data.DataColumn
        
        Private columnidagc As Global.System.Data.DataColumn
        
        Private columnlib_agc As Global.System.Data.DataColumn
        
        Private columnadr_agc As Global.System.Data.DataColumn
        
        Private columncod_devise As Global.System.Data.DataColumn
        
        Private columnrib As Global.System.Data.DataColumn
        
        Private columncod_soc As Global.System.Data.DataColumn
        
        Private columnLib_Soc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "V_Bordereau"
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
        Public ReadOnly Property numbordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumbord
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dateremiseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndateremise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property totalbordColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntotalbord
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nbrcheckColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnbrcheck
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
        Public ReadOnly Property idagcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnidagc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lib_agcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlib_agc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property adr_agcColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadr_agc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cod_deviseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_devise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ribColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrib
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As V_BordereauRow
            Get
                Return CType(Me.Rows(index),V_BordereauRow)
            End Get
        End Property
        
        Public Event V_BordereauRowChanging As V_BordereauRowChangeEventHandler
        
        Public Event V_BordereauRowChanged As V_BordereauRowChangeEventHandler
        
        Public Event V_BordereauRowDeleting As V_BordereauRowChangeEventHandler
        
        Public Event V_BordereauRowDeleted As V_BordereauRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddV_BordereauRow(ByVal row As V_BordereauRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddV_BordereauRow(ByVal numbord As Integer, ByVal dateremise As Date, ByVal totalbord As Decimal, ByVal nbrcheck As Integer, ByVal idbanc As Integer, ByVal libbanc As String, ByVal logo_banc() As Byte, ByVal idagc As Integer, ByVal lib_agc As String, ByVal adr_agc As String, ByVal cod_devise As String, ByVal rib As String, ByVal cod_soc As String, ByVal Lib_Soc As String) As V_BordereauRow
            Dim rowV_BordereauRow As V_BordereauRow = CType(Me.NewRow,V_BordereauRow)
            Dim columnValuesArray() As Object = New Object() {numbord, dateremise, totalbord, nbrcheck, idbanc, libbanc, logo_banc, idagc, lib_agc, adr_agc, cod_devise, rib, cod_soc, Lib_Soc}
            rowV_BordereauRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowV_BordereauRow)
            Return rowV_BordereauRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As V_BordereauDataTable = CType(MyBase.Clone,V_BordereauDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New V_BordereauDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnnumbord = MyBase.Columns("numbord")
            Me.columndateremise = MyBase.Columns("dateremise")
            Me.columntotalbord = MyBase.Columns("totalbord")
            Me.columnnbrcheck = MyBase.Columns("nbrcheck")
            Me.columnidbanc = MyBase.Columns("idbanc")
            Me.columnlibbanc = MyBase.Columns("libbanc")
            Me.columnlogo_banc = MyBase.Columns("logo_banc")
            Me.columnidagc = MyBase.Columns("idagc")
            Me.columnlib_agc = MyBase.Columns("lib_agc")
            Me.columnadr_agc = MyBase.Columns("adr_agc")
            Me.columncod_devise = MyBase.Columns("cod_devise")
            Me.columnrib = MyBase.Columns("rib")
            Me.columncod_soc = MyBase.Columns("cod_soc")
            Me.columnLib_Soc = MyBase.Columns("Lib_Soc")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnnumbord = New Global.System.Data.DataColumn("numbord", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnumbord)
            Me.columndateremise = New Global.System.Data.DataColumn("dateremise", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndateremise)
            Me.columntotalbord = New Global.System.Data.DataColumn("totalbord", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotalbord)
            Me.columnnbrcheck = New Global.System.Data.DataColumn("nbrcheck", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnbrcheck)
            Me.columnidbanc = New Global.System.Data.DataColumn("idbanc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidbanc)
            Me.columnlibbanc = New Global.System.Data.DataColumn("libbanc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlibbanc)
            Me.columnlogo_banc = New Global.System.Data.DataColumn("logo_banc", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlogo_banc)
            Me.columnidagc = New Global.System.Data.DataColumn("idagc", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnidagc)
            Me.columnlib_agc = New Global.System.Data.DataColumn("lib_agc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlib_agc)
            Me.columnadr_agc = New Global.System.Data.DataColumn("adr_agc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadr_agc)
            Me.columncod_devise = New Global.System.Data.DataColumn("cod_devise", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_devise)
            Me.columnrib = New Global.System.Data.DataColumn("rib", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrib)
            Me.columncod_soc = New Global.System.Data.DataColumn("cod_soc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_soc)
            Me.columnLib_Soc = New Global.System.Data.DataColumn("Lib_Soc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLib_Soc)
            Me.columnlibbanc.MaxLength = 50
            Me.columnlib_agc.MaxLength = 100
            Me.columnadr_agc.MaxLength = 100
            Me.columncod_devise.MaxLength = 20
            Me.columnrib.MaxLength = 30
            Me.columncod_soc.MaxLength = 5
            Me.columnLib_Soc.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewV_BordereauRow() As V_BordereauRow
            Return CType(Me.NewRow,V_BordereauRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New V_BordereauRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(V_BordereauRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent V_BordereauRowChanged(Me, New V_BordereauRowChangeEvent(CType(e.Row,V_BordereauRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent V_BordereauRowChanging(Me, New V_BordereauRowChangeEvent(CType(e.Row,V_BordereauRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent V_BordereauRowDeleted(Me, New V_BordereauRowChangeEvent(CType(e.Row,V_BordereauRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent V_BordereauRowDeleting(Me, New V_BordereauRowChangeEvent(CType(e.Row,V_BordereauRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveV_BordereauRow(ByVal row As V_BordereauRow)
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
            attribute2.FixedValue = "V_BordereauDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TblBordereauRow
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
    Public Class TblCheckRow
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
    Public Class QueryCheckRow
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
    Public Class V_BordereauRow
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
        
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Iscod_socNull() As Boolean
            Return Me.IsNull(Me.tableV_Bordereau.cod_socColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setcod_socNull()
            Me(Me.tableV_Bordereau.cod_socColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLib_SocNull() As Boolean
            Return Me.IsNull(Me.tableV_Bordereau.Lib_SocColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLib_SocNull()
            Me(Me.tableV_Bordereau.Lib_SocColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    
    Public Delegate Sub QueryCheckRowChangeEventHandler(ByVal sender As Object, ByVal e As QueryCheckRowChangeEvent)
    
    Public Delegate Sub TblAgencyRowChangeEventHandler(ByVal sender As Object, ByVal e As TblAgencyRowChangeEvent)
    
    Public Delegate Sub TblBancRowChangeEventHandler(ByVal sender As Object, ByVal e As TblBancRowChangeEvent)
    
    Public Delegate Sub TblBordereauRowChangeEventHandler(ByVal sender As Object, ByVal e As TblBordereauRowChangeEvent)
    
    Public Delegate Sub TblCheckRowChangeEventHandler(ByVal sender As Object, ByVal e As TblCheckRowChangeEvent)
    
    Public Delegate Sub TblLogoRowChangeEventHandler(ByVal sender As Object, ByVal e As TblLogoRowChangeEvent)
    
    Public Delegate Sub TblSocieteRowChangeEventHandler(ByVal sender As Object, ByVal e As TblSocieteRowChangeEvent)
    
    Public Delegate Sub TblUserRowChangeEventHandler(ByVal sender As Object, ByVal e As TblUserRowChangeEvent)
    
    Public Delegate Sub V_AgencyRowChangeEventHandler(ByVal sender As Object, ByVal e As V_AgencyRowChangeEvent)
    
    Public Delegate Sub V_BordereauRowChangeEventHandler(ByVal sender As Object, ByVal e As V_BordereauRowChangeEvent)
    
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TblAgencyRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TblAgencyRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TblAgencyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TblAgencyRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TblBancRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TblBancRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TblBancRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TblBancRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TblLogoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TblLogoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TblLogoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TblLogoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TblSocieteRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TblSocieteRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TblSocieteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TblSocieteRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TblUserRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TblUserRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TblUserRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TblUserRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class V_AgencyRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As V_AgencyRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As V_AgencyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As V_AgencyRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TblBordereauRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TblBordereauRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TblBordereauRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TblBordereauRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TblCheckRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TblCheckRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TblCheckRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TblCheckRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class QueryCheckRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As QueryCheckRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As QueryCheckRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As QueryCheckRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class V_BordereauRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As V_BordereauRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As V_BordereauRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As V_BordereauRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class

Namespace SlipChecksDataSetTableAdapters

    ''' <summary>
    ''' Fills one table of SlipChecksDataSet with its query, on the database that ClassCon's path
    ''' rule names.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class TableAdapterBase
        Inherits Global.System.ComponentModel.Component

        Private ReadOnly _query As String

        Public Property ClearBeforeFill As Boolean = True

        Protected Sub New(ByVal query As String)
            _query = query
        End Sub

        Public Overridable Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            If Me.ClearBeforeFill Then dataTable.Clear()
            Using connection As New Global.System.Data.OleDb.OleDbConnection(ClassCon.ConnectionString())
                connection.Open()
                Return New Global.System.Data.OleDb.OleDbDataAdapter(New Global.System.Data.OleDb.OleDbCommand(_query, connection)).Fill(dataTable)
            End Using
        End Function
    End Class

    Partial Public Class TblAgencyTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT idagc, lib_agc, idbanc, adr_agc, cod_devise, rib FROM TblAgency")
        End Sub
    End Class

    Partial Public Class TblBancTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT idbanc, libbanc, logo_banc FROM TblBanc")
        End Sub
    End Class

    Partial Public Class TblLogoTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT Logo FROM TblLogo")
        End Sub
    End Class

    Partial Public Class TblSocieteTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT cod_soc, Lib_Soc, Adr_Soc, Tin, Tel_Soc, Fax_Soc, Mail_Soc, Resp_Soc, ville_soc, Logo FROM TblSociete")
        End Sub
    End Class

    Partial Public Class TblUserTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT IDUser, User_Login, Pass, Ty_pe FROM TblUser")
        End Sub
    End Class

    Partial Public Class V_AgencyTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT idagc, lib_agc, idbanc, libbanc, logo_banc, adr_agc, cod_devise, rib FROM V_Agency")
        End Sub
    End Class

    Partial Public Class TblBordereauTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT numbord, dateremise, totalbord, nbrcheck, idbanc, idagc, cod_soc FROM TblBordereau")
        End Sub
    End Class

    Partial Public Class TblCheckTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT idcheck, idbanc, localite, codagc, numcheck, transcheck, mntcheck, datecheck, numbord, iduser, cod_soc FROM TblCheck")
        End Sub
    End Class

    Partial Public Class QueryCheckTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT idcheck, idbanc, libbanc, logo_banc, localite, codagc, numcheck, transcheck, mntcheck, datecheck, numbord, iduser, User_Login, cod_soc, Lib_Soc FROM QueryCheck")
        End Sub
    End Class

    Partial Public Class V_BordereauTableAdapter
        Inherits TableAdapterBase
        Public Sub New()
            MyBase.New("SELECT numbord, dateremise, totalbord, nbrcheck, idbanc, libbanc, logo_banc, idagc, lib_agc, adr_agc, cod_devise, rib, cod_soc, Lib_Soc FROM V_Bordereau")
        End Sub
    End Class

    ''' <summary>The adapters of the data set, as the designers set them.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property Connection As Global.System.Data.OleDb.OleDbConnection
        Public Property TblAgencyTableAdapter As TblAgencyTableAdapter
        Public Property TblBancTableAdapter As TblBancTableAdapter
        Public Property TblBordereauTableAdapter As TblBordereauTableAdapter
        Public Property TblCheckTableAdapter As TblCheckTableAdapter
        Public Property TblLogoTableAdapter As TblLogoTableAdapter
        Public Property TblSocieteTableAdapter As TblSocieteTableAdapter
        Public Property TblUserTableAdapter As TblUserTableAdapter
    End Class

End Namespace
