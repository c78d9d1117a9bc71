Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("SchedulerDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class SchedulerDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableMasterSchedule As MasterScheduleDataTable
    
    Private tableMasterScheduleColumn As MasterScheduleColumnDataTable
    
    Private tableScheduleResource As ScheduleResourceDataTable
    
    Private tableCompletedNtrEd As CompletedNtrEdDataTable
    
    Private tableParticipantCounselingPoint As ParticipantCounselingPointDataTable
    
    Private tableSignatureImage As SignatureImageDataTable
    
    Private tableAppointmentDuration As AppointmentDurationDataTable
    
    Private tableMasterScheduleUpdateHistory As MasterScheduleUpdateHistoryDataTable
    
    Private tableAppointment As AppointmentDataTable
    
    Private tableAppointmentNutritionalCounselingPoint As AppointmentNutritionalCounselingPointDataTable
    
    Private tableAppointmentParticipant As AppointmentParticipantDataTable
    
    Private tableAppointmentParticipantDisplayOnlyInfo As AppointmentParticipantDisplayOnlyInfoDataTable
    
    Private relationFK_MasterScheduleColumn_MasterSchedule As Global.System.Data.DataRelation
    
    Private relationFK_CompletedNtrEd_ParticipantCounselingPoint As Global.System.Data.DataRelation
    
    Private relationFK_AppointmentNutritionalCounselingPoint_Appointment As Global.System.Data.DataRelation
    
    Private relationFK_AppointmentParticipant_Appointment As Global.System.Data.DataRelation
    
    Private relationAppointment_AppointmentParticipantDisplayOnlyInfo As Global.System.Data.DataRelation
    
    Private relationFK_MasterScheduleColumn_ScheduleResource As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
            If (Not (ds.Tables("MasterSchedule")) Is Nothing) Then
                MyBase.Tables.Add(New MasterScheduleDataTable(ds.Tables("MasterSchedule")))
            End If
            If (Not (ds.Tables("MasterScheduleColumn")) Is Nothing) Then
                MyBase.Tables.Add(New MasterScheduleColumnDataTable(ds.Tables("MasterScheduleColumn")))
            End If
            If (Not (ds.Tables("ScheduleResource")) Is Nothing) Then
                MyBase.Tables.Add(New ScheduleResourceDataTable(ds.Tables("ScheduleResource")))
            End If
            If (Not (ds.Tables("CompletedNtrEd")) Is Nothing) Then
                MyBase.Tables.Add(New CompletedNtrEdDataTable(ds.Tables("CompletedNtrEd")))
            End If
            If (Not (ds.Tables("ParticipantCounselingPoint")) Is Nothing) Then
                MyBase.Tables.Add(New ParticipantCounselingPointDataTable(ds.Tables("ParticipantCounselingPoint")))
            End If
            If (Not (ds.Tables("SignatureImage")) Is Nothing) Then
                MyBase.Tables.Add(New SignatureImageDataTable(ds.Tables("SignatureImage")))
            End If
            If (Not (ds.Tables("AppointmentDuration")) Is Nothing) Then
                MyBase.Tables.Add(New AppointmentDurationDataTable(ds.Tables("AppointmentDuration")))
            End If
            If (Not (ds.Tables("MasterScheduleUpdateHistory")) Is Nothing) Then
                MyBase.Tables.Add(New MasterScheduleUpdateHistoryDataTable(ds.Tables("MasterScheduleUpdateHistory")))
            End If
            If (Not (ds.Tables("Appointment")) Is Nothing) Then
                MyBase.Tables.Add(New AppointmentDataTable(ds.Tables("Appointment")))
            End If
            If (Not (ds.Tables("AppointmentNutritionalCounselingPoint")) Is Nothing) Then
                MyBase.Tables.Add(New AppointmentNutritionalCounselingPointDataTable(ds.Tables("AppointmentNutritionalCounselingPoint")))
            End If
            If (Not (ds.Tables("AppointmentParticipant")) Is Nothing) Then
                MyBase.Tables.Add(New AppointmentParticipantDataTable(ds.Tables("AppointmentParticipant")))
            End If
            If (Not (ds.Tables("AppointmentParticipantDisplayOnlyInfo")) Is Nothing) Then
                MyBase.Tables.Add(New AppointmentParticipantDisplayOnlyInfoDataTable(ds.Tables("AppointmentParticipantDisplayOnlyInfo")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MasterSchedule() As MasterScheduleDataTable
        Get
            Return Me.tableMasterSchedule
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MasterScheduleColumn() As MasterScheduleColumnDataTable
        Get
            Return Me.tableMasterScheduleColumn
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ScheduleResource() As ScheduleResourceDataTable
        Get
            Return Me.tableScheduleResource
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CompletedNtrEd() As CompletedNtrEdDataTable
        Get
            Return Me.tableCompletedNtrEd
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ParticipantCounselingPoint() As ParticipantCounselingPointDataTable
        Get
            Return Me.tableParticipantCounselingPoint
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SignatureImage() As SignatureImageDataTable
        Get
            Return Me.tableSignatureImage
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AppointmentDuration() As AppointmentDurationDataTable
        Get
            Return Me.tableAppointmentDuration
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MasterScheduleUpdateHistory() As MasterScheduleUpdateHistoryDataTable
        Get
            Return Me.tableMasterScheduleUpdateHistory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Appointment() As AppointmentDataTable
        Get
            Return Me.tableAppointment
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AppointmentNutritionalCounselingPoint() As AppointmentNutritionalCounselingPointDataTable
        Get
            Return Me.tableAppointmentNutritionalCounselingPoint
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AppointmentParticipant() As AppointmentParticipantDataTable
        Get
            Return Me.tableAppointmentParticipant
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AppointmentParticipantDisplayOnlyInfo() As AppointmentParticipantDisplayOnlyInfoDataTable
        Get
            Return Me.tableAppointmentParticipantDisplayOnlyInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As SchedulerDataSet = CType(MyBase.Clone,SchedulerDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("MasterSchedule")) Is Nothing) Then
                MyBase.Tables.Add(New MasterScheduleDataTable(ds.Tables("MasterSchedule")))
            End If
            If (Not (ds.Tables("MasterScheduleColumn")) Is Nothing) Then
                MyBase.Tables.Add(New MasterScheduleColumnDataTable(ds.Tables("MasterScheduleColumn")))
            End If
            If (Not (ds.Tables("ScheduleResource")) Is Nothing) Then
                MyBase.Tables.Add(New ScheduleResourceDataTable(ds.Tables("ScheduleResource")))
            End If
            If (Not (ds.Tables("CompletedNtrEd")) Is Nothing) Then
                MyBase.Tables.Add(New CompletedNtrEdDataTable(ds.Tables("CompletedNtrEd")))
            End If
            If (Not (ds.Tables("ParticipantCounselingPoint")) Is Nothing) Then
                MyBase.Tables.Add(New ParticipantCounselingPointDataTable(ds.Tables("ParticipantCounselingPoint")))
            End If
            If (Not (ds.Tables("SignatureImage")) Is Nothing) Then
                MyBase.Tables.Add(New SignatureImageDataTable(ds.Tables("SignatureImage")))
            End If
            If (Not (ds.Tables("AppointmentDuration")) Is Nothing) Then
                MyBase.Tables.Add(New AppointmentDurationDataTable(ds.Tables("AppointmentDuration")))
            End If
            If (Not (ds.Tables("MasterScheduleUpdateHistory")) Is Nothing) Then
                MyBase.Tables.Add(New MasterScheduleUpdateHistoryDataTable(ds.Tables("MasterScheduleUpdateHistory")))
            End If
            If (Not (ds.Tables("Appointment")) Is Nothing) Then
                MyBase.Tables.Add(New AppointmentDataTable(ds.Tables("Appointment")))
            End If
            If (Not (ds.Tables("AppointmentNutritionalCounselingPoint")) Is Nothing) Then
                MyBase.Tables.Add(New AppointmentNutritionalCounselingPointDataTable(ds.Tables("AppointmentNutritionalCounselingPoint")))
            End If
            If (Not (ds.Tables("AppointmentParticipant")) Is Nothing) Then
                MyBase.Tables.Add(New AppointmentParticipantDataTable(ds.Tables("AppointmentParticipant")))
            End If
            If (Not (ds.Tables("AppointmentParticipantDisplayOnlyInfo")) Is Nothing) Then
                MyBase.Tables.Add(New AppointmentParticipantDisplayOnlyInfoDataTable(ds.Tables("AppointmentParticipantDisplayOnlyInfo")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableMasterSchedule = CType(MyBase.Tables("MasterSchedule"),MasterScheduleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMasterSchedule) Is Nothing) Then
                Me.tableMasterSchedule.InitVars
            End If
        End If
        Me.tableMasterScheduleColumn = CType(MyBase.Tables("MasterScheduleColumn"),MasterScheduleColumnDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMasterScheduleColumn) Is Nothing) Then
                Me.tableMasterScheduleColumn.InitVars
            End If
        End If
        Me.tableScheduleResource = CType(MyBase.Tables("ScheduleResource"),ScheduleResourceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableScheduleResource) Is Nothing) Then
                Me.tableScheduleResource.InitVars
            End If
        End If
        Me.tableCompletedNtrEd = CType(MyBase.Tables("CompletedNtrEd"),CompletedNtrEdDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCompletedNtrEd) Is Nothing) Then
                Me.tableCompletedNtrEd.InitVars
            End If
        End If
        Me.tableParticipantCounselingPoint = CType(MyBase.Tables("ParticipantCounselingPoint"),ParticipantCounselingPointDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParticipantCounselingPoint) Is Nothing) Then
                Me.tableParticipantCounselingPoint.InitVars
            End If
        End If
        Me.tableSignatureImage = CType(MyBase.Tables("SignatureImage"),SignatureImageDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSignatureImage) Is Nothing) Then
                Me.tableSignatureImage.InitVars
            End If
        End If
        Me.tableAppointmentDuration = CType(MyBase.Tables("AppointmentDuration"),AppointmentDurationDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAppointmentDuration) Is Nothing) Then
                Me.tableAppointmentDuration.InitVars
            End If
        End If
        Me.tableMasterScheduleUpdateHistory = CType(MyBase.Tables("MasterScheduleUpdateHistory"),MasterScheduleUpdateHistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMasterScheduleUpdateHistory) Is Nothing) Then
                Me.tableMasterScheduleUpdateHistory.InitVars
            End If
        End If
        Me.tableAppointment = CType(MyBase.Tables("Appointment"),AppointmentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAppointment) Is Nothing) Then
                Me.tableAppointment.InitVars
            End If
        End If
        Me.tableAppointmentNutritionalCounselingPoint = CType(MyBase.Tables("AppointmentNutritionalCounselingPoint"),AppointmentNutritionalCounselingPointDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAppointmentNutritionalCounselingPoint) Is Nothing) Then
                Me.tableAppointmentNutritionalCounselingPoint.InitVars
            End If
        End If
        Me.tableAppointmentParticipant = CType(MyBase.Tables("AppointmentParticipant"),AppointmentParticipantDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAppointmentParticipant) Is Nothing) Then
                Me.tableAppointmentParticipant.InitVars
            End If
        End If
        Me.tableAppointmentParticipantDisplayOnlyInfo = CType(MyBase.Tables("AppointmentParticipantDisplayOnlyInfo"),AppointmentParticipantDisplayOnlyInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAppointmentParticipantDisplayOnlyInfo) Is Nothing) Then
                Me.tableAppointmentParticipantDisplayOnlyInfo.InitVars
            End If
        End If
        Me.relationFK_MasterScheduleColumn_MasterSchedule = Me.Relations("FK_MasterScheduleColumn_MasterSchedule")
        Me.relationFK_CompletedNtrEd_ParticipantCounselingPoint = Me.Relations("FK_CompletedNtrEd_ParticipantCounselingPoint")
        Me.relationFK_AppointmentNutritionalCounselingPoint_Appointment = Me.Relations("FK_AppointmentNutritionalCounselingPoint_Appointment")
        Me.relationFK_AppointmentParticipant_Appointment = Me.Relations("FK_AppointmentParticipant_Appointment")
        Me.relationAppointment_AppointmentParticipantDisplayOnlyInfo = Me.Relations("Appointment_AppointmentParticipantDisplayOnlyInfo")
        Me.relationFK_MasterScheduleColumn_ScheduleResource = Me.Relations("FK_MasterScheduleColumn_ScheduleResource")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "SchedulerDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/MasterScheduleDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMasterSchedule = New MasterScheduleDataTable()
        MyBase.Tables.Add(Me.tableMasterSchedule)
        Me.tableMasterScheduleColumn = New MasterScheduleColumnDataTable()
        MyBase.Tables.Add(Me.tableMasterScheduleColumn)
        Me.tableScheduleResource = New ScheduleResourceDataTable()
        MyBase.Tables.Add(Me.tableScheduleResource)
        Me.tableCompletedNtrEd = New CompletedNtrEdDataTable()
        MyBase.Tables.Add(Me.tableCompletedNtrEd)
        Me.tableParticipantCounselingPoint = New ParticipantCounselingPointDataTable()
        MyBase.Tables.Add(Me.tableParticipantCounselingPoint)
        Me.tableSignatureImage = New SignatureImageDataTable()
        MyBase.Tables.Add(Me.tableSignatureImage)
        Me.tableAppointmentDuration = New AppointmentDurationDataTable()
        MyBase.Tables.Add(Me.tableAppointmentDuration)
        Me.tableMasterScheduleUpdateHistory = New MasterScheduleUpdateHistoryDataTable()
        MyBase.Tables.Add(Me.tableMasterScheduleUpdateHistory)
        Me.tableAppointment = New AppointmentDataTable()
        MyBase.Tables.Add(Me.tableAppointment)
        Me.tableAppointmentNutritionalCounselingPoint = New AppointmentNutritionalCounselingPointDataTable()
        MyBase.Tables.Add(Me.tableAppointmentNutritionalCounselingPoint)
        Me.tableAppointmentParticipant = New AppointmentParticipantDataTable()
        MyBase.Tables.Add(Me.tableAppointmentParticipant)
        Me.tableAppointmentParticipantDisplayOnlyInfo = New AppointmentParticipantDisplayOnlyInfoDataTable()
        MyBase.Tables.Add(Me.tableAppointmentParticipantDisplayOnlyInfo)
        Me.relationFK_MasterScheduleColumn_MasterSchedule = New Global.System.Data.DataRelation("FK_MasterScheduleColumn_MasterSchedule", New Global.System.Data.DataColumn() {Me.tableMasterSchedule.IdColumn}, New Global.System.Data.DataColumn() {Me.tableMasterScheduleColumn.MS_IdColumn}, false)
        Me.relationFK_MasterScheduleColumn_MasterSchedule.Nested = true
        Me.Relations.Add(Me.relationFK_MasterScheduleColumn_MasterSchedule)
        Me.relationFK_CompletedNtrEd_ParticipantCounselingPoint = New Global.System.Data.DataRelation("FK_CompletedNtrEd_ParticipantCounselingPoint", New Global.System.Data.DataColumn() {Me.tableCompletedNtrEd.IDColumn}, New Global.System.Data.DataColumn() {Me.tableParticipantCounselingPoint.CNE_IDColumn}, false)
        Me.relationFK_CompletedNtrEd_ParticipantCounselingPoint.Nested = true
        Me.Relations.Add(Me.relationFK_CompletedNtrEd_ParticipantCounselingPoint)
        Me.relationFK_AppointmentNutritionalCounselingPoint_Appointment = New Global.System.Data.DataRelation("FK_AppointmentNutritionalCounselingPoint_Appointment", New Global.System.Data.DataColumn() {Me.tableAppointment.IDColumn}, New Global.System.Data.DataColumn() {Me.tableAppointmentNutritionalCounselingPoint.APT_IdColumn}, false)
        Me.relationFK_AppointmentNutritionalCounselingPoint_Appointment.Nested = true
        Me.Relations.Add(Me.relationFK_AppointmentNutritionalCounselingPoint_Appointment)
        Me.relationFK_AppointmentParticipant_Appointment = New Global.System.Data.DataRelation("FK_AppointmentParticipant_Appointment", New Global.System.Data.DataColumn() {Me.tableAppointment.IDColumn}, New Global.System.Data.DataColumn() {Me.tableAppointmentParticipant.APT_IdColumn}, false)
        Me.relationFK_AppointmentParticipant_Appointment.Nested = true
        Me.Relations.Add(Me.relationFK_AppointmentParticipant_Appointment)
        Me.relationAppointment_AppointmentParticipantDisplayOnlyInfo = New Global.System.Data.DataRelation("Appointment_AppointmentParticipantDisplayOnlyInfo", New Global.System.Data.DataColumn() {Me.tableAppointment.IDColumn}, New Global.System.Data.DataColumn() {Me.tableAppointmentParticipantDisplayOnlyInfo.APT_IdColumn}, false)
        Me.relationAppointment_AppointmentParticipantDisplayOnlyInfo.Nested = true
        Me.Relations.Add(Me.relationAppointment_AppointmentParticipantDisplayOnlyInfo)
        Me.relationFK_MasterScheduleColumn_ScheduleResource = New Global.System.Data.DataRelation("FK_MasterScheduleColumn_ScheduleResource", New Global.System.Data.DataColumn() {Me.tableScheduleResource.Resource_IdColumn}, New Global.System.Data.DataColumn() {Me.tableMasterScheduleColumn.SR_IDColumn}, false)
        Me.Relations.Add(Me.relationFK_MasterScheduleColumn_ScheduleResource)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeMasterSchedule() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeMasterScheduleColumn() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeScheduleResource() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
    Private Function ShouldSerializeCompletedNtrEd() As Boolean
        Return false
    End Function
    
End Class
