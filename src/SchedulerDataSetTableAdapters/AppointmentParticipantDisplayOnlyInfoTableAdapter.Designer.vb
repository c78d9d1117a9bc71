Namespace SchedulerDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class AppointmentParticipantDisplayOnlyInfoTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "AppointmentParticipantDisplayOnlyInfo"
            tableMapping.ColumnMappings.Add("APT_Id", "APT_Id")
            tableMapping.ColumnMappings.Add("FullName", "FullName")
            tableMapping.ColumnMappings.Add("EndorserFullName", "EndorserFullName")
            tableMapping.ColumnMappings.Add("ProxyIn", "ProxyIn")
            tableMapping.ColumnMappings.Add("BFam_ID", "BFam_ID")
            tableMapping.ColumnMappings.Add("SpecialNeeds", "SpecialNeeds")
            tableMapping.ColumnMappings.Add("ParticipantTypeCD", "ParticipantTypeCD")
            tableMapping.ColumnMappings.Add("HomePhone", "HomePhone")
            tableMapping.ColumnMappings.Add("FFFamilyID", "FFFamilyID")
            tableMapping.ColumnMappings.Add("SpokenLanguage", "SpokenLanguage")
            tableMapping.ColumnMappings.Add("Part_ID", "Part_ID")
            tableMapping.ColumnMappings.Add("CardNr", "CardNr")
            tableMapping.ColumnMappings.Add("FFMemberID", "FFMemberID")
            tableMapping.ColumnMappings.Add("BirthDt", "BirthDt")
            tableMapping.ColumnMappings.Add("DoNotCallIn", "DoNotCallIn")
            tableMapping.ColumnMappings.Add("InvestigatorCd", "InvestigatorCd")
            tableMapping.ColumnMappings.Add("Cln_ID", "Cln_ID")
            tableMapping.ColumnMappings.Add("LA_ID", "LA_ID")
            tableMapping.ColumnMappings.Add("Indicators", "Indicators")
            tableMapping.ColumnMappings.Add("WICStatusDesc", "WICStatusDesc")
            tableMapping.ColumnMappings.Add("WICStatusCd", "WICStatusCd")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.WICConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitCommandCollection()
            Dim selectText As String = "SELECT AppointmentParticipant.APT_Id, FamilyMember.FirstName + COALESCE (' ' + F"& _ 
                "amilyMember.MiddleName, '') + ' ' + FamilyMember.LastName AS FullName, Endorser."& _ 
                "FirstName + COALESCE (' ' + Endorser.MiddleName, '') + ' ' + Endorser.LastName A"& _ 
                "S EndorserFullName, FamilyMember.ProxyIn, FamilyMember.BFam_ID, FamilyMember.Spe"& _ 
                "cialNeeds, ParticipantType.ParticipantTypeCD, BenefitFamily.HomePhoneAreaCd + Be"& _ 
                "nefitFamily.HomePhoneNr AS HomePhone, BenefitFamily.FFFamilyID, BenefitFamily.Sp"& _ 
                "okenLanguage, AppointmentParticipant.Part_ID, BenefitFamily.CardNr, FamilyMember"& _ 
                ".FFMemberID, FamilyMember.BirthDt, BenefitFamily.DoNotCallIn, Participant.Invest"& _ 
                "igatorCd, Appointment.Cln_ID, BenefitFamily.LA_ID, CASE WHEN Participant.FosterC"& _ 
                "hildIn = 1 THEN 'Foster Child ' ELSE '' END + CASE WHEN Participant.MiscarriageI"& _ 
                "n = 1 THEN 'Miscarriage ' ELSE '' END + CASE WHEN BenefitFamily.NeedInterpreterI"& _ 
                "n = 1 THEN 'Interpreter ' ELSE '' END + CASE WHEN FamilyMember.ProxyIn = 1 THEN "& _ 
                "'Proxy' ELSE '' END AS Indicators, ParticipantStatus.WICStatusDesc, ParticipantS"& _ 
                "tatus.WICStatusCd FROM AppointmentParticipant INNER JOIN Appointment ON Appointm"& _ 
                "entParticipant.APT_Id = Appointment.ID INNER JOIN Participant ON AppointmentPart"& _ 
                "icipant.Part_ID = Participant.ID INNER JOIN FamilyMember ON Participant.FMem_ID "& _ 
                "= FamilyMember.ID INNER JOIN BenefitFamily ON FamilyMember.BFam_ID = BenefitFami"& _ 
                "ly.ID INNER JOIN Application ON Participant.ID = Application.Part_ID INNER JOIN "& _ 
                "ParticipantStatus ON Application.ID = ParticipantStatus.App_ID INNER JOIN Partic"& _ 
                "ipantType ON Participant.ID = ParticipantType.Part_ID LEFT OUTER JOIN FamilyMemb"& _ 
                "er AS Endorser ON Participant.EndorserFMem_ID = Endorser.ID "
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(2) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = selectText & "WHERE (Appointment.Cln_ID = @ClinicID)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClinicID", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "Cln_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = selectText & "WHERE (Appointment.Cln_ID = @ClinicID) AND (Appointment.StartTime BETWEEN @Start"& _ 
                "Date AND @EndDate)"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ClinicID", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "Cln_ID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StartDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EndDate", Global.System.Data.SqlDbType.DateTime, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = selectText & "WHERE (AppointmentParticipant.APT_Id = @AptID)"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AptID", Global.System.Data.SqlDbType.UniqueIdentifier, 16, Global.System.Data.ParameterDirection.Input, 0, 0, "APT_Id", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function FillByClinicId(ByVal dataTable As SchedulerDataSet.AppointmentParticipantDisplayOnlyInfoDataTable, ByVal ClinicID As Global.System.Guid) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ClinicID,Global.System.Guid)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByClinicIDAndDateRange(ByVal dataTable As SchedulerDataSet.AppointmentParticipantDisplayOnlyInfoDataTable, ByVal ClinicID As Global.System.Guid, ByVal StartDate As Date, ByVal EndDate As Date) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(ClinicID,Global.System.Guid)
            Me.Adapter.SelectCommand.Parameters(1).Value = CType(StartDate,Date)
            Me.Adapter.SelectCommand.Parameters(2).Value = CType(EndDate,Date)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillAppointmentDetails(ByVal dataTable As SchedulerDataSet.AppointmentParticipantDisplayOnlyInfoDataTable, ByVal AptID As Global.System.Guid) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(AptID,Global.System.Guid)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
End Namespace
