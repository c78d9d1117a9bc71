Option Strict Off
Option Explicit On

Partial Public Class SchedulerDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AppointmentParticipantDisplayOnlyInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of AppointmentParticipantDisplayOnlyInfoRow)
        
        Private columnAPT_Id As Global.System.Data.DataColumn
        
        Private columnFullName As Global.System.Data.DataColumn
        
        Private columnEndorserFullName As Global.System.Data.DataColumn
        
        Private columnProxyIn As Global.System.Data.DataColumn
        
        Private columnBFam_ID As Global.System.Data.DataColumn
        
        Private columnSpecialNeeds As Global.System.Data.DataColumn
        
        Private columnParticipantTypeCD As Global.System.Data.DataColumn
        
        Private columnHomePhone As Global.System.Data.DataColumn
        
        Private columnFFFamilyID As Global.System.Data.DataColumn
        
        Private columnSpokenLanguage As Global.System.Data.DataColumn
        
        Private columnPart_ID As Global.System.Data.DataColumn
        
        Private columnCardNr As Global.System.Data.DataColumn
        
        Private columnFFMemberID As Global.System.Data.DataColumn
        
        Private columnBirthDt As Global.System.Data.DataColumn
        
        Private columnDoNotCallIn As Global.System.Data.DataColumn
        
        Private columnInvestigatorCd As Global.System.Data.DataColumn
        
        Private columnCln_ID As Global.System.Data.DataColumn
        
        Private columnLA_ID As Global.System.Data.DataColumn
        
        Private columnIndicators As Global.System.Data.DataColumn
        
        Private columnWICStatusDesc As Global.System.Data.DataColumn
        
        Private columnWICStatusCd As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AppointmentParticipantDisplayOnlyInfo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property APT_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPT_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FullNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFullName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property EndorserFullNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndorserFullName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ProxyInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProxyIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property BFam_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBFam_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property SpecialNeedsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialNeeds
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ParticipantTypeCDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParticipantTypeCD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property HomePhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHomePhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FFFamilyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFFFamilyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property SpokenLanguageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpokenLanguage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Part_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPart_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property CardNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCardNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property FFMemberIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFFMemberID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property BirthDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBirthDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property DoNotCallInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoNotCallIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property InvestigatorCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvestigatorCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property Cln_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCln_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property LA_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLA_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property IndicatorsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIndicators
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property WICStatusDescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWICStatusDesc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property WICStatusCdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWICStatusCd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As AppointmentParticipantDisplayOnlyInfoRow
            Get
                Return CType(Me.Rows(index),AppointmentParticipantDisplayOnlyInfoRow)
            End Get
        End Property
        
        Public Event AppointmentParticipantDisplayOnlyInfoRowChanging As AppointmentParticipantDisplayOnlyInfoRowChangeEventHandler
        
        Public Event AppointmentParticipantDisplayOnlyInfoRowChanged As AppointmentParticipantDisplayOnlyInfoRowChangeEventHandler
        
        Public Event AppointmentParticipantDisplayOnlyInfoRowDeleting As AppointmentParticipantDisplayOnlyInfoRowChangeEventHandler
        
        Public Event AppointmentParticipantDisplayOnlyInfoRowDeleted As AppointmentParticipantDisplayOnlyInfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddAppointmentParticipantDisplayOnlyInfoRow(ByVal row As AppointmentParticipantDisplayOnlyInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddAppointmentParticipantDisplayOnlyInfoRow(ByVal parentAppointmentRowByAppointment_AppointmentParticipantDisplayOnlyInfo As AppointmentRow, ByVal FullName As String, ByVal EndorserFullName As String, ByVal ProxyIn As Boolean, ByVal BFam_ID As System.Guid, ByVal SpecialNeeds As String, ByVal ParticipantTypeCD As String, ByVal HomePhone As String, ByVal FFFamilyID As Integer, ByVal SpokenLanguage As String, ByVal Part_ID As System.Guid, ByVal CardNr As Decimal, ByVal FFMemberID As Integer, ByVal BirthDt As Date, ByVal DoNotCallIn As Boolean, ByVal InvestigatorCd As String, ByVal Cln_ID As System.Guid, ByVal LA_ID As System.Guid, ByVal Indicators As String, ByVal WICStatusDesc As String, ByVal WICStatusCd As String) As AppointmentParticipantDisplayOnlyInfoRow
            Dim rowAppointmentParticipantDisplayOnlyInfoRow As AppointmentParticipantDisplayOnlyInfoRow = CType(Me.NewRow,AppointmentParticipantDisplayOnlyInfoRow)
            Dim columnValuesArray() As Object = New Object(20) {Nothing, FullName, EndorserFullName, ProxyIn, BFam_ID, SpecialNeeds, ParticipantTypeCD, HomePhone, FFFamilyID, SpokenLanguage, Part_ID, CardNr, FFMemberID, BirthDt, DoNotCallIn, InvestigatorCd, Cln_ID, LA_ID, Indicators, WICStatusDesc, WICStatusCd}
            If (Not (parentAppointmentRowByAppointment_AppointmentParticipantDisplayOnlyInfo) Is Nothing) Then
                columnValuesArray(0) = parentAppointmentRowByAppointment_AppointmentParticipantDisplayOnlyInfo(0)
            End If
            rowAppointmentParticipantDisplayOnlyInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAppointmentParticipantDisplayOnlyInfoRow)
            Return rowAppointmentParticipantDisplayOnlyInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AppointmentParticipantDisplayOnlyInfoDataTable = CType(MyBase.Clone,AppointmentParticipantDisplayOnlyInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AppointmentParticipantDisplayOnlyInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnAPT_Id = MyBase.Columns("APT_Id")
            Me.columnFullName = MyBase.Columns("FullName")
            Me.columnEndorserFullName = MyBase.Columns("EndorserFullName")
            Me.columnProxyIn = MyBase.Columns("ProxyIn")
            Me.columnBFam_ID = MyBase.Columns("BFam_ID")
            Me.columnSpecialNeeds = MyBase.Columns("SpecialNeeds")
            Me.columnParticipantTypeCD = MyBase.Columns("ParticipantTypeCD")
            Me.columnHomePhone = MyBase.Columns("HomePhone")
            Me.columnFFFamilyID = MyBase.Columns("FFFamilyID")
            Me.columnSpokenLanguage = MyBase.Columns("SpokenLanguage")
            Me.columnPart_ID = MyBase.Columns("Part_ID")
            Me.columnCardNr = MyBase.Columns("CardNr")
            Me.columnFFMemberID = MyBase.Columns("FFMemberID")
            Me.columnBirthDt = MyBase.Columns("BirthDt")
            Me.columnDoNotCallIn = MyBase.Columns("DoNotCallIn")
            Me.columnInvestigatorCd = MyBase.Columns("InvestigatorCd")
            Me.columnCln_ID = MyBase.Columns("Cln_ID")
            Me.columnLA_ID = MyBase.Columns("LA_ID")
            Me.columnIndicators = MyBase.Columns("Indicators")
            Me.columnWICStatusDesc = MyBase.Columns("WICStatusDesc")
            Me.columnWICStatusCd = MyBase.Columns("WICStatusCd")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnAPT_Id = New Global.System.Data.DataColumn("APT_Id", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPT_Id)
            Me.columnFullName = New Global.System.Data.DataColumn("FullName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFullName)
            Me.columnEndorserFullName = New Global.System.Data.DataColumn("EndorserFullName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndorserFullName)
            Me.columnProxyIn = New Global.System.Data.DataColumn("ProxyIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProxyIn)
            Me.columnBFam_ID = New Global.System.Data.DataColumn("BFam_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBFam_ID)
            Me.columnSpecialNeeds = New Global.System.Data.DataColumn("SpecialNeeds", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecialNeeds)
            Me.columnParticipantTypeCD = New Global.System.Data.DataColumn("ParticipantTypeCD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParticipantTypeCD)
            Me.columnHomePhone = New Global.System.Data.DataColumn("HomePhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomePhone)
            Me.columnFFFamilyID = New Global.System.Data.DataColumn("FFFamilyID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFFFamilyID)
            Me.columnSpokenLanguage = New Global.System.Data.DataColumn("SpokenLanguage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpokenLanguage)
            Me.columnPart_ID = New Global.System.Data.DataColumn("Part_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPart_ID)
            Me.columnCardNr = New Global.System.Data.DataColumn("CardNr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCardNr)
            Me.columnFFMemberID = New Global.System.Data.DataColumn("FFMemberID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFFMemberID)
            Me.columnBirthDt = New Global.System.Data.DataColumn("BirthDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBirthDt)
            Me.columnDoNotCallIn = New Global.System.Data.DataColumn("DoNotCallIn", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoNotCallIn)
            Me.columnInvestigatorCd = New Global.System.Data.DataColumn("InvestigatorCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvestigatorCd)
            Me.columnCln_ID = New Global.System.Data.DataColumn("Cln_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCln_ID)
            Me.columnLA_ID = New Global.System.Data.DataColumn("LA_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLA_ID)
            Me.columnIndicators = New Global.System.Data.DataColumn("Indicators", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIndicators)
            Me.columnWICStatusDesc = New Global.System.Data.DataColumn("WICStatusDesc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWICStatusDesc)
            Me.columnWICStatusCd = New Global.System.Data.DataColumn("WICStatusCd", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWICStatusCd)
            Me.columnAPT_Id.AllowDBNull = false
            Me.columnFullName.ReadOnly = true
            Me.columnFullName.MaxLength = 92
            Me.columnEndorserFullName.ReadOnly = true
            Me.columnEndorserFullName.MaxLength = 92
            Me.columnProxyIn.AllowDBNull = false
            Me.columnBFam_ID.AllowDBNull = false
            Me.columnSpecialNeeds.MaxLength = 200
            Me.columnParticipantTypeCD.AllowDBNull = false
            Me.columnParticipantTypeCD.MaxLength = 4
            Me.columnHomePhone.ReadOnly = true
            Me.columnHomePhone.MaxLength = 10
            Me.columnFFFamilyID.AllowDBNull = false
            Me.columnSpokenLanguage.MaxLength = 50
            Me.columnPart_ID.AllowDBNull = false
            Me.columnFFMemberID.AllowDBNull = false
            Me.columnInvestigatorCd.MaxLength = 4
            Me.columnCln_ID.AllowDBNull = false
            Me.columnLA_ID.AllowDBNull = false
            Me.columnIndicators.ReadOnly = true
            Me.columnIndicators.MaxLength = 209
            Me.columnWICStatusDesc.MaxLength = 50
            Me.columnWICStatusCd.MaxLength = 4
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewAppointmentParticipantDisplayOnlyInfoRow() As AppointmentParticipantDisplayOnlyInfoRow
            Return CType(Me.NewRow,AppointmentParticipantDisplayOnlyInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AppointmentParticipantDisplayOnlyInfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AppointmentParticipantDisplayOnlyInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.AppointmentParticipantDisplayOnlyInfoRowChangedEvent) Is Nothing) Then
                RaiseEvent AppointmentParticipantDisplayOnlyInfoRowChanged(Me, New AppointmentParticipantDisplayOnlyInfoRowChangeEvent(CType(e.Row,AppointmentParticipantDisplayOnlyInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.AppointmentParticipantDisplayOnlyInfoRowChangingEvent) Is Nothing) Then
                RaiseEvent AppointmentParticipantDisplayOnlyInfoRowChanging(Me, New AppointmentParticipantDisplayOnlyInfoRowChangeEvent(CType(e.Row,AppointmentParticipantDisplayOnlyInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.AppointmentParticipantDisplayOnlyInfoRowDeletedEvent) Is Nothing) Then
                RaiseEvent AppointmentParticipantDisplayOnlyInfoRowDeleted(Me, New AppointmentParticipantDisplayOnlyInfoRowChangeEvent(CType(e.Row,AppointmentParticipantDisplayOnlyInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.AppointmentParticipantDisplayOnlyInfoRowDeletingEvent) Is Nothing) Then
                RaiseEvent AppointmentParticipantDisplayOnlyInfoRowDeleting(Me, New AppointmentParticipantDisplayOnlyInfoRowChangeEvent(CType(e.Row,AppointmentParticipantDisplayOnlyInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveAppointmentParticipantDisplayOnlyInfoRow(ByVal row As AppointmentParticipantDisplayOnlyInfoRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As SchedulerDataSet = New SchedulerDataSet()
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
            attribute2.FixedValue = "AppointmentParticipantDisplayOnlyInfoDataTable"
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
    Public Class MasterScheduleRow
        Inherits Global.System.Data.DataRow
        
        Private tableMasterSchedule As MasterScheduleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMasterSchedule = CType(Me.Table,MasterScheduleDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Id() As System.Guid
            Get
                Dim value, value2 As Object
                value = Me(Me.tableMasterSchedule.IdColumn) 
                If (value Is Nothing) Then
                    value2 = Nothing
                Else
                    value2 = value
                End If
                Return CType(value2,Global.System.Guid)
            End Get
            Set
                Me(Me.tableMasterSchedule.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Cln_ID() As System.Guid
            Get
                Dim value, value2 As Object
                value = Me(Me.tableMasterSchedule.Cln_IDColumn) 
                If (value Is Nothing) Then
                    value2 = Nothing
                Else
                    value2 = value
                End If
                Return CType(value2,Global.System.Guid)
            End Get
            Set
                Me(Me.tableMasterSchedule.Cln_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HolidayName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMasterSchedule.HolidayNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HolidayName' in table 'MasterSchedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterSchedule.HolidayNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InsertStfpID() As System.Guid
            Get
                Dim value, value2 As Object
                value = Me(Me.tableMasterSchedule.InsertStfpIDColumn) 
                If (value Is Nothing) Then
                    value2 = Nothing
                Else
                    value2 = value
                End If
                Return CType(value2,Global.System.Guid)
            End Get
            Set
                Me(Me.tableMasterSchedule.InsertStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InsertDt() As Date
            Get
                Return CType(Me(Me.tableMasterSchedule.InsertDtColumn),Date)
            End Get
            Set
                Me(Me.tableMasterSchedule.InsertDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ModifyStfpID() As System.Guid
            Get
                Dim value, value2 As Object
                value = Me(Me.tableMasterSchedule.ModifyStfpIDColumn) 
                If (value Is Nothing) Then
                    value2 = Nothing
                Else
                    value2 = value
                End If
                Return CType(value2,Global.System.Guid)
            End Get
            Set
                Me(Me.tableMasterSchedule.ModifyStfpIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ModifyDt() As Date
            Get
                Return CType(Me(Me.tableMasterSchedule.ModifyDtColumn),Date)
            End Get
            Set
                Me(Me.tableMasterSchedule.ModifyDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MasterScheduleDt() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableMasterSchedule.MasterScheduleDtColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasterScheduleDt' in table 'MasterSchedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterSchedule.MasterScheduleDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property OpenTime() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableMasterSchedule.OpenTimeColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OpenTime' in table 'MasterSchedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterSchedule.OpenTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CloseTime() As Global.System.DateTimeOffset
            Get
                Try 
                    Return CType(Me(Me.tableMasterSchedule.CloseTimeColumn),Global.System.DateTimeOffset)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CloseTime' in table 'MasterSchedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterSchedule.CloseTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ClosedReason() As String
            Get
                Try 
                    Return CType(Me(Me.tableMasterSchedule.ClosedReasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClosedReason' in table 'MasterSchedule' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterSchedule.ClosedReasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function IsHolidayNameNull() As Boolean
            Return Me.IsNull(Me.tableMasterSchedule.HolidayNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub SetHolidayNameNull()
            Me(Me.tableMasterSchedule.HolidayNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function IsMasterScheduleDtNull() As Boolean
            Return Me.IsNull(Me.tableMasterSchedule.MasterScheduleDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub SetMasterScheduleDtNull()
            Me(Me.tableMasterSchedule.MasterScheduleDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function IsOpenTimeNull() As Boolean
            Return Me.IsNull(Me.tableMasterSchedule.OpenTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub SetOpenTimeNull()
            Me(Me.tableMasterSchedule.OpenTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function IsCloseTimeNull() As Boolean
            Return Me.IsNull(Me.tableMasterSchedule.CloseTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub SetCloseTimeNull()
            Me(Me.tableMasterSchedule.CloseTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function IsClosedReasonNull() As Boolean
            Return Me.IsNull(Me.tableMasterSchedule.ClosedReasonColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub SetClosedReasonNull()
            Me(Me.tableMasterSchedule.ClosedReasonColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function GetMasterScheduleColumnRows() As MasterScheduleColumnRow()
            If (Me.Table.ChildRelations("FK_MasterScheduleColumn_MasterSchedule") Is Nothing) Then
                Return New MasterScheduleColumnRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_MasterScheduleColumn_MasterSchedule")),MasterScheduleColumnRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MasterScheduleColumnRow
        Inherits Global.System.Data.DataRow
        
        Private tableMasterScheduleColumn As MasterScheduleColumnDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMasterScheduleColumn = CType(Me.Table,MasterScheduleColumnDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MS_Id() As Global.System.Guid
            Get
                Return CType(Me(Me.tableMasterScheduleColumn.MS_IdColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableMasterScheduleColumn.MS_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SR_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableMasterScheduleColumn.SR_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableMasterScheduleColumn.SR_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property MasterScheduleRow() As MasterScheduleRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MasterScheduleColumn_MasterSchedule")),MasterScheduleRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MasterScheduleColumn_MasterSchedule"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ScheduleResourceRow() As ScheduleResourceRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_MasterScheduleColumn_ScheduleResource")),ScheduleResourceRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_MasterScheduleColumn_ScheduleResource"))
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class AppointmentParticipantDisplayOnlyInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableAppointmentParticipantDisplayOnlyInfo As AppointmentParticipantDisplayOnlyInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAppointmentParticipantDisplayOnlyInfo = CType(Me.Table,AppointmentParticipantDisplayOnlyInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property APT_Id() As Global.System.Guid
            Get
                Return CType(Me(Me.tableAppointmentParticipantDisplayOnlyInfo.APT_IdColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableAppointmentParticipantDisplayOnlyInfo.APT_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FullName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAppointmentParticipantDisplayOnlyInfo.FullNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FullName' in table 'AppointmentParticipantDisplayOnlyInfo' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAppointmentParticipantDisplayOnlyInfo.FullNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property EndorserFullName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAppointmentParticipantDisplayOnlyInfo.EndorserFullNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndorserFullName' in table 'AppointmentParticipantDisplayOn"& _ 
                            "lyInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAppointmentParticipantDisplayOnlyInfo.EndorserFullNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ProxyIn() As Boolean
            Get
                Return CType(Me(Me.tableAppointmentParticipantDisplayOnlyInfo.ProxyInColumn),Boolean)
            End Get
            Set
                Me(Me.tableAppointmentParticipantDisplayOnlyInfo.ProxyInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property BFam_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableAppointmentParticipantDisplayOnlyInfo.BFam_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableAppointmentParticipantDisplayOnlyInfo.BFam_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SpecialNeeds() As String
            Get
                Try 
                    Return CType(Me(Me.tableAppointmentParticipantDisplayOnlyInfo.SpecialNeedsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpecialNeeds' in table 'AppointmentParticipantDisplayOnlyIn"& _ 
                            "fo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAppointmentParticipantDisplayOnlyInfo.SpecialNeedsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ParticipantTypeCD() As String
            Get
                Return CType(Me(Me.tableAppointmentParticipantDisplayOnlyInfo.ParticipantTypeCDColumn),String)
            End Get
            Set
                Me(Me.tableAppointmentParticipantDisplayOnlyInfo.ParticipantTypeCDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property HomePhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableAppointmentParticipantDisplayOnlyInfo.HomePhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HomePhone' in table 'AppointmentParticipantDisplayOnlyInfo'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAppointmentParticipantDisplayOnlyInfo.HomePhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FFFamilyID() As Integer
            Get
                Return CType(Me(Me.tableAppointmentParticipantDisplayOnlyInfo.FFFamilyIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAppointmentParticipantDisplayOnlyInfo.FFFamilyIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property SpokenLanguage() As String
            Get
                Try 
                    Return CType(Me(Me.tableAppointmentParticipantDisplayOnlyInfo.SpokenLanguageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpokenLanguage' in table 'AppointmentParticipantDisplayOnly"& _ 
                            "Info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAppointmentParticipantDisplayOnlyInfo.SpokenLanguageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Part_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableAppointmentParticipantDisplayOnlyInfo.Part_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableAppointmentParticipantDisplayOnlyInfo.Part_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property CardNr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAppointmentParticipantDisplayOnlyInfo.CardNrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CardNr' in table 'AppointmentParticipantDisplayOnlyInfo' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAppointmentParticipantDisplayOnlyInfo.CardNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property FFMemberID() As Integer
            Get
                Return CType(Me(Me.tableAppointmentParticipantDisplayOnlyInfo.FFMemberIDColumn),Integer)
            End Get
            Set
                Me(Me.tableAppointmentParticipantDisplayOnlyInfo.FFMemberIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property BirthDt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAppointmentParticipantDisplayOnlyInfo.BirthDtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BirthDt' in table 'AppointmentParticipantDisplayOnlyInfo' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAppointmentParticipantDisplayOnlyInfo.BirthDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property DoNotCallIn() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAppointmentParticipantDisplayOnlyInfo.DoNotCallInColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DoNotCallIn' in table 'AppointmentParticipantDisplayOnlyInf"& _ 
                            "o' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAppointmentParticipantDisplayOnlyInfo.DoNotCallInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property InvestigatorCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableAppointmentParticipantDisplayOnlyInfo.InvestigatorCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvestigatorCd' in table 'AppointmentParticipantDisplayOnly"& _ 
                            "Info' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAppointmentParticipantDisplayOnlyInfo.InvestigatorCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Cln_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableAppointmentParticipantDisplayOnlyInfo.Cln_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableAppointmentParticipantDisplayOnlyInfo.Cln_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property LA_ID() As Global.System.Guid
            Get
                Return CType(Me(Me.tableAppointmentParticipantDisplayOnlyInfo.LA_IDColumn),Global.System.Guid)
            End Get
            Set
                Me(Me.tableAppointmentParticipantDisplayOnlyInfo.LA_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property Indicators() As String
            Get
                Try 
                    Return CType(Me(Me.tableAppointmentParticipantDisplayOnlyInfo.IndicatorsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Indicators' in table 'AppointmentParticipantDisplayOnlyInfo"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAppointmentParticipantDisplayOnlyInfo.IndicatorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property WICStatusDesc() As String
            Get
                Try 
                    Return CType(Me(Me.tableAppointmentParticipantDisplayOnlyInfo.WICStatusDescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WICStatusDesc' in table 'AppointmentParticipantDisplayOnlyI"& _ 
                            "nfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAppointmentParticipantDisplayOnlyInfo.WICStatusDescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property WICStatusCd() As String
            Get
                Try 
                    Return CType(Me(Me.tableAppointmentParticipantDisplayOnlyInfo.WICStatusCdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WICStatusCd' in table 'AppointmentParticipantDisplayOnlyInf"& _ 
                            "o' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAppointmentParticipantDisplayOnlyInfo.WICStatusCdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property AppointmentRow() As AppointmentRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Appointment_AppointmentParticipantDisplayOnlyInfo")),AppointmentRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Appointment_AppointmentParticipantDisplayOnlyInfo"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function IsFullNameNull() As Boolean
            Return Me.IsNull(Me.tableAppointmentParticipantDisplayOnlyInfo.FullNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub SetFullNameNull()
            Me(Me.tableAppointmentParticipantDisplayOnlyInfo.FullNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function IsEndorserFullNameNull() As Boolean
            Return Me.IsNull(Me.tableAppointmentParticipantDisplayOnlyInfo.EndorserFullNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub SetEndorserFullNameNull()
            Me(Me.tableAppointmentParticipantDisplayOnlyInfo.EndorserFullNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function IsSpecialNeedsNull() As Boolean
            Return Me.IsNull(Me.tableAppointmentParticipantDisplayOnlyInfo.SpecialNeedsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub SetSpecialNeedsNull()
            Me(Me.tableAppointmentParticipantDisplayOnlyInfo.SpecialNeedsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function IsHomePhoneNull() As Boolean
            Return Me.IsNull(Me.tableAppointmentParticipantDisplayOnlyInfo.HomePhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub SetHomePhoneNull()
            Me(Me.tableAppointmentParticipantDisplayOnlyInfo.HomePhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function IsSpokenLanguageNull() As Boolean
            Return Me.IsNull(Me.tableAppointmentParticipantDisplayOnlyInfo.SpokenLanguageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub SetSpokenLanguageNull()
            Me(Me.tableAppointmentParticipantDisplayOnlyInfo.SpokenLanguageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function IsCardNrNull() As Boolean
            Return Me.IsNull(Me.tableAppointmentParticipantDisplayOnlyInfo.CardNrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub SetCardNrNull()
            Me(Me.tableAppointmentParticipantDisplayOnlyInfo.CardNrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function IsBirthDtNull() As Boolean
            Return Me.IsNull(Me.tableAppointmentParticipantDisplayOnlyInfo.BirthDtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub SetBirthDtNull()
            Me(Me.tableAppointmentParticipantDisplayOnlyInfo.BirthDtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function IsDoNotCallInNull() As Boolean
            Return Me.IsNull(Me.tableAppointmentParticipantDisplayOnlyInfo.DoNotCallInColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub SetDoNotCallInNull()
            Me(Me.tableAppointmentParticipantDisplayOnlyInfo.DoNotCallInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function IsInvestigatorCdNull() As Boolean
            Return Me.IsNull(Me.tableAppointmentParticipantDisplayOnlyInfo.InvestigatorCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub SetInvestigatorCdNull()
            Me(Me.tableAppointmentParticipantDisplayOnlyInfo.InvestigatorCdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function IsIndicatorsNull() As Boolean
            Return Me.IsNull(Me.tableAppointmentParticipantDisplayOnlyInfo.IndicatorsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub SetIndicatorsNull()
            Me(Me.tableAppointmentParticipantDisplayOnlyInfo.IndicatorsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function IsWICStatusDescNull() As Boolean
            Return Me.IsNull(Me.tableAppointmentParticipantDisplayOnlyInfo.WICStatusDescColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub SetWICStatusDescNull()
            Me(Me.tableAppointmentParticipantDisplayOnlyInfo.WICStatusDescColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function IsWICStatusCdNull() As Boolean
            Return Me.IsNull(Me.tableAppointmentParticipantDisplayOnlyInfo.WICStatusCdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub SetWICStatusCdNull()
            Me(Me.tableAppointmentParticipantDisplayOnlyInfo.WICStatusCdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
