''' <summary>
''' The main partial class of the Scheduler dataset.
''' </summary>
Partial Public Class SchedulerDataSet
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Returning False keeps this table property from being serialized on its own. Its rows are
    ''' written as part of the dataset. The same holds for each ShouldSerialize function below.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Private Function ShouldSerializeParticipantCounselingPoint() As Boolean
        ' Designers and serializers find each ShouldSerialize function by its name pattern,
        ' ShouldSerialize followed by the property name. A rename that breaks the match means the
        ' False result no longer applies to that table property.
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Private Function ShouldSerializeSignatureImage() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Private Function ShouldSerializeAppointmentDuration() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Private Function ShouldSerializeMasterScheduleUpdateHistory() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Private Function ShouldSerializeAppointment() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Private Function ShouldSerializeAppointmentNutritionalCounselingPoint() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Private Function ShouldSerializeAppointmentParticipant() As Boolean
        Return False
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Private Function ShouldSerializeAppointmentParticipantDisplayOnlyInfo() As Boolean
        Return False
    End Function

    ''' <summary>
    ''' The sender argument is never read. Only the action in e decides whether anything happens,
    ''' and the Add and Refresh actions leave every cached field as it is.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        ' InitVars runs only when a table or relation is removed. Cached table fields are then
        ' re-read from the dataset, so none keeps pointing at a removed table.
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    ''' <summary>
    ''' Builds an XML schema type that accepts any element in this dataset's namespace. The dataset
    ''' schema is added to the set only when no identical schema is already there.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
        ' A new, empty dataset supplies the namespace and the schema. The result therefore never
        ' depends on rows held in any other instance.
        Dim ds As SchedulerDataSet = New SchedulerDataSet()
        ' The complex type is given no name and no attributes. Only its particle is set below, and
        ' the same object is returned on both exit paths.
        Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
        Dim any As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()

        ' The wildcard particle uses the dataset's namespace, so only elements from that namespace
        ' match.
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        ' The sequence holds one wildcard with the default occurrence limits of one and one. The
        ' returned type therefore describes content of exactly one element from the dataset's
        ' namespace.
        type.Particle = sequence
        ' GetSchemaSerializable builds the dataset's XML schema. Its TargetNamespace is the key
        ' used both to look up existing schemas in xs and to pick the candidates compared below.
        Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' The set may already hold schemas for this namespace. Each one is written out and
        ' compared byte for byte with this dataset's schema, so the same schema is never added
        ' twice.
        If xs.Contains(dsSchema.TargetNamespace) Then
            ' s1 holds the dataset schema, written once. s2 is refilled for each candidate, so
            ' only two buffers exist however many schemas share the namespace.
            Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
            Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()

            Try
                Dim schema As System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                ' Schemas(namespace) yields only the schemas in the set with that target
                ' namespace, so schemas from other namespaces are never written or compared.
                Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current, System.Xml.Schema.XmlSchema)
                    ' s2 is cleared before each candidate is written, so a longer earlier schema
                    ' leaves no bytes behind.
                    s2.SetLength(0)
                    ' For example, if the dataset schema writes 1,200 bytes and a candidate writes
                    ' 1,180, the lengths differ, the byte loop is skipped and the next candidate
                    ' is tried.
                    schema.Write(s2)
                    ' A length mismatch rules a candidate out without reading any bytes.
                    If (s1.Length = s2.Length) Then
                        ' Both streams are rewound because Write leaves each position at its end.
                        ' Without the rewind, ReadByte would start past the data.
                        s1.Position = 0
                        s2.Position = 0

                        ' Reading stops at the first differing byte. Reaching the end of s1 means
                        ' every byte matched.
                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                ' The Finally block closes both streams on every exit path, including the early
                ' Return from inside the loop and any exception thrown by Write.
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        ' Reached when the namespace is new or no existing schema matched.
        xs.Add(dsSchema)
        ' xs is changed only on this path. A matching schema already in the set leaves it
        ' untouched, and the caller gets the same wildcard type either way.
        Return type
    End Function

    ''' <summary>
    ''' Wrapper method to carry out queries for filling up the base dataset with data from database.
    ''' The data includes master schedule and resources based on clinic ID, completed nutrition ed
    ''' and its related appointment info.
    ''' </summary>
    Sub FillSchedulerDataByClinicId(ByVal ClinicID As Guid)
        ' Every adapter is created before any query runs. Each one then serves a single fill and
        ' is closed and disposed before the next query starts.
        Dim masterScheduleTA As New SchedulerDataSetTableAdapters.MasterScheduleTableAdapter
        Dim masterScheduleColumnTA As New SchedulerDataSetTableAdapters.MasterScheduleColumnTableAdapter
        Dim appointmentTA As New SchedulerDataSetTableAdapters.AppointmentTableAdapter
        Dim appointmentParticipantTA As New SchedulerDataSetTableAdapters.AppointmentParticipantTableAdapter
        Dim scheduleResourceTa As New SchedulerDataSetTableAdapters.ScheduleResourceTableAdapter
        Dim appointmentNutritionalTa As New SchedulerDataSetTableAdapters.AppointmentNutritionalCounselingPointTableAdapter
        Dim appointmentDisplayOnlyInfoTa As New SchedulerDataSetTableAdapters.AppointmentParticipantDisplayOnlyInfoTableAdapter
        Dim completedNtrEdTa As New SchedulerDataSetTableAdapters.CompletedNtrEdTableAdapter
        Dim participantCounselingPointTa As New SchedulerDataSetTableAdapters.ParticipantCounselingPointTableAdapter
        Dim signatureImageTa As New SchedulerDataSetTableAdapters.SignatureImageTableAdapter
        Dim durationTa As New SchedulerDataSetTableAdapters.AppointmentDurationTableAdapter

        ' If any fill throws, the method stops there. Tables filled so far keep their rows, later
        ' tables stay as they were, and the adapters not yet reached are never closed or disposed.
        masterScheduleTA.FillByClinicID(Me.MasterSchedule, ClinicID)
        ' Closing the connection right after the fill means no adapter here keeps its connection
        ' open while a later query runs.
        masterScheduleTA.Connection.Close()
        ' Disposing the adapter does not touch the rows it loaded. They live in Me.MasterSchedule,
        ' which belongs to this dataset.
        masterScheduleTA.Dispose()
        masterScheduleTA = Nothing

        masterScheduleColumnTA.FillByClinicID(Me.MasterScheduleColumn, ClinicID)
        masterScheduleColumnTA.Connection.Close()
        masterScheduleColumnTA.Dispose()
        masterScheduleColumnTA = Nothing

        ' No dates are passed here, unlike FillSchedulerDataByClinicIdAndDateRange, so the
        ' appointment rows loaded depend only on ClinicID and on the query behind FillByClinicId.
        appointmentTA.FillByClinicId(Me.Appointment, ClinicID)
        appointmentTA.Connection.Close()
        appointmentTA.Dispose()
        appointmentTA = Nothing

        ' This method does not call SetCommandTimeout before the participant fill, so that fill
        ' keeps the adapter's default timeout. The date-range and appointment-detail methods raise
        ' it to 60 seconds.
        appointmentParticipantTA.FillByClinicId(Me.AppointmentParticipant, ClinicID)
        appointmentParticipantTA.Connection.Close()
        appointmentParticipantTA.Dispose()
        appointmentParticipantTA = Nothing

        scheduleResourceTa.FillByClinicID(Me.ScheduleResource, ClinicID)
        scheduleResourceTa.Connection.Close()
        scheduleResourceTa.Dispose()
        scheduleResourceTa = Nothing


        appointmentNutritionalTa.FillByClinicId(Me.AppointmentNutritionalCounselingPoint, ClinicID)
        appointmentNutritionalTa.Connection.Close()
        appointmentNutritionalTa.Dispose()
        appointmentNutritionalTa = Nothing

        appointmentDisplayOnlyInfoTa.FillByClinicId(Me.AppointmentParticipantDisplayOnlyInfo, ClinicID)
        appointmentDisplayOnlyInfoTa.Connection.Close()
        appointmentDisplayOnlyInfoTa.Dispose()
        appointmentDisplayOnlyInfoTa = Nothing

        ' No clinic ID is passed to these three fills, unlike the other tables in this method.
        completedNtrEdTa.Fill(Me.CompletedNtrEd)
        completedNtrEdTa.Connection.Close()
        completedNtrEdTa.Dispose()
        completedNtrEdTa = Nothing

        participantCounselingPointTa.Fill(Me.ParticipantCounselingPoint)
        participantCounselingPointTa.Connection.Close()
        participantCounselingPointTa.Dispose()
        participantCounselingPointTa = Nothing

        signatureImageTa.Fill(Me.SignatureImage)
        signatureImageTa.Connection.Close()
        signatureImageTa.Dispose()
        signatureImageTa = Nothing

        ' AppointmentDuration is the last table filled here. MasterScheduleUpdateHistory is not
        ' filled by this method, while the two date-range methods below do fill it.
        durationTa.FillByClinicID(Me.AppointmentDuration, ClinicID)
        durationTa.Connection.Close()
        durationTa.Dispose()

    End Sub

    ''' <summary>
    ''' Wrapper method to carry out queries for filling up the base dataset with data from database.
    ''' The data includes master schedule and resources based on clinic ID, completed nutrition ed
    ''' and its related appointment info based on dates.
    ''' </summary>
    Sub FillSchedulerDataByClinicIdAndDateRange(ByVal ClinicID As Guid, ByVal StartDate As Date, ByVal EndDate As Date)
        ' The adapters match those of FillSchedulerDataByClinicId, plus updateHistoryTa for
        ' MasterScheduleUpdateHistory.
        Dim masterScheduleTA As New SchedulerDataSetTableAdapters.MasterScheduleTableAdapter
        Dim masterScheduleColumnTA As New SchedulerDataSetTableAdapters.MasterScheduleColumnTableAdapter
        Dim appointmentTA As New SchedulerDataSetTableAdapters.AppointmentTableAdapter
        Dim appointmentParticipantTA As New SchedulerDataSetTableAdapters.AppointmentParticipantTableAdapter
        Dim scheduleResourceTa As New SchedulerDataSetTableAdapters.ScheduleResourceTableAdapter
        Dim appointmentNutritionalTa As New SchedulerDataSetTableAdapters.AppointmentNutritionalCounselingPointTableAdapter
        Dim appointmentDisplayOnlyInfoTa As New SchedulerDataSetTableAdapters.AppointmentParticipantDisplayOnlyInfoTableAdapter
        Dim completedNtrEdTa As New SchedulerDataSetTableAdapters.CompletedNtrEdTableAdapter
        Dim participantCounselingPointTa As New SchedulerDataSetTableAdapters.ParticipantCounselingPointTableAdapter
        Dim signatureImageTa As New SchedulerDataSetTableAdapters.SignatureImageTableAdapter
        Dim durationTa As New SchedulerDataSetTableAdapters.AppointmentDurationTableAdapter
        Dim updateHistoryTa As New SchedulerDataSetTableAdapters.MasterScheduleUpdateHistoryTableAdapter


        ' StartDate and EndDate are passed unchanged as Date values. Nothing here checks that
        ' StartDate is not after EndDate, so a reversed range reaches each query as given.
        masterScheduleTA.FillByClinicIDAndDateRange(Me.MasterSchedule, ClinicID, StartDate, EndDate)
        masterScheduleTA.Connection.Close()
        masterScheduleTA.Dispose()
        masterScheduleTA = Nothing

        masterScheduleColumnTA.FillByClinicIDAndDateRange(Me.MasterScheduleColumn, ClinicID, StartDate, EndDate)
        masterScheduleColumnTA.Connection.Close()
        masterScheduleColumnTA.Dispose()
        masterScheduleColumnTA = Nothing

        ' MasterSchedule, MasterScheduleColumn and Appointment are filled first and in this order.
        ' FillSchedulerDataByClinicId and FillSchedulerAppointments use the same order.
        appointmentTA.FillByClinicIDAndDateRange(Me.Appointment, ClinicID, StartDate, EndDate)
        appointmentTA.Connection.Close()
        appointmentTA.Dispose()
        appointmentTA = Nothing


        ' Only the participant and display-only info fills raise the command timeout, to 60. Every
        ' other fill keeps the adapter's own setting.
        appointmentParticipantTA.SetCommandTimeout(60)
        ' SetCommandTimeout changed this adapter's commands before this call, so the fill runs
        ' with 60 seconds. A newly created adapter starts again from its own default.
        appointmentParticipantTA.FillByClinicIDAndDateRange(Me.AppointmentParticipant, ClinicID, StartDate, EndDate)
        appointmentParticipantTA.Connection.Close()
        appointmentParticipantTA.Dispose()
        appointmentParticipantTA = Nothing

        ' Resources, durations and update history are filtered by clinic only, whatever the date
        ' range.
        scheduleResourceTa.FillByClinicID(Me.ScheduleResource, ClinicID)
        scheduleResourceTa.Connection.Close()
        scheduleResourceTa.Dispose()
        scheduleResourceTa = Nothing


        ' Nutritional counseling points follow the same clinic and date filter as appointments and
        ' participants, while resources above are filtered only by clinic.
        appointmentNutritionalTa.FillByClinicIDAndDateRange(Me.AppointmentNutritionalCounselingPoint, ClinicID, StartDate, EndDate)
        appointmentNutritionalTa.Connection.Close()
        appointmentNutritionalTa.Dispose()
        appointmentNutritionalTa = Nothing

        appointmentDisplayOnlyInfoTa.SetCommandTimeout(60)
        ' The display-only info fill gets the same 60-second timeout. The setting belongs to this
        ' adapter instance alone and does not carry over to other adapters.
        appointmentDisplayOnlyInfoTa.FillByClinicIDAndDateRange(Me.AppointmentParticipantDisplayOnlyInfo, ClinicID, StartDate, EndDate)
        appointmentDisplayOnlyInfoTa.Connection.Close()
        appointmentDisplayOnlyInfoTa.Dispose()

        ' This fill takes the table as its first argument like the Fill methods, and it is limited
        ' to the clinic and date range.
        completedNtrEdTa.GetCompletedNtrEd(Me.CompletedNtrEd, ClinicID, StartDate, EndDate)
        completedNtrEdTa.Connection.Close()
        completedNtrEdTa.Dispose()
        completedNtrEdTa = Nothing

        ' GetParticipantCounselingPoints and GetSignature also take the target table first and
        ' filter by clinic and dates. In FillSchedulerDataByClinicId the same tables are filled by
        ' plain Fill calls that take no filter at all.
        participantCounselingPointTa.GetParticipantCounselingPoints(Me.ParticipantCounselingPoint, ClinicID, StartDate, EndDate)
        participantCounselingPointTa.Connection.Close()
        participantCounselingPointTa.Dispose()
        participantCounselingPointTa = Nothing

        signatureImageTa.GetSignature(Me.SignatureImage, ClinicID, StartDate, EndDate)
        signatureImageTa.Connection.Close()
        signatureImageTa.Dispose()
        signatureImageTa = Nothing

        ' Durations are loaded with the same FillByClinicID call as in
        ' FillSchedulerDataByClinicId, so the date range has no effect on which duration rows
        ' arrive.
        durationTa.FillByClinicID(Me.AppointmentDuration, ClinicID)
        durationTa.Connection.Close()
        durationTa.Dispose()
        durationTa = Nothing

        ' MasterScheduleUpdateHistory is the last table filled. It uses ClinicID only, so its rows
        ' are not limited to StartDate and EndDate.
        updateHistoryTa.FillByClinicID(Me.MasterScheduleUpdateHistory, ClinicID)
        updateHistoryTa.Connection.Close()
        updateHistoryTa.Dispose()
        updateHistoryTa = Nothing

    End Sub

    ''' <summary>
    ''' Loads schedules, columns and appointments for the clinic and date range. Participants,
    ''' counseling points, signatures and completed education are not loaded. Resources, durations
    ''' and update history are filtered by clinic only.
    ''' </summary>
    Sub FillSchedulerAppointments(ByVal ClinicID As Guid, ByVal StartDate As Date, ByVal EndDate As Date)
        ' Only six adapters are created. The participant, counseling point, display-only info,
        ' signature and completed education tables are not touched, and any rows they already hold
        ' stay as they are.
        Dim masterScheduleTA As New SchedulerDataSetTableAdapters.MasterScheduleTableAdapter
        Dim masterScheduleColumnTA As New SchedulerDataSetTableAdapters.MasterScheduleColumnTableAdapter
        Dim appointmentTA As New SchedulerDataSetTableAdapters.AppointmentTableAdapter
        Dim scheduleResourceTa As New SchedulerDataSetTableAdapters.ScheduleResourceTableAdapter
        Dim durationTa As New SchedulerDataSetTableAdapters.AppointmentDurationTableAdapter
        Dim updateHistoryTa As New SchedulerDataSetTableAdapters.MasterScheduleUpdateHistoryTableAdapter

        ' This is the same master schedule query that FillSchedulerDataByClinicIdAndDateRange
        ' uses, so both methods load the same MasterSchedule rows for the same arguments.
        masterScheduleTA.FillByClinicIDAndDateRange(Me.MasterSchedule, ClinicID, StartDate, EndDate)
        masterScheduleTA.Connection.Close()
        masterScheduleTA.Dispose()
        masterScheduleTA = Nothing

        ' The columns come from FillScheduledAppointments, not from the FillByClinicIDAndDateRange
        ' query used in the other date-range fill. Both receive the clinic and both dates.
        masterScheduleColumnTA.FillScheduledAppointments(Me.MasterScheduleColumn, ClinicID, StartDate, EndDate)
        masterScheduleColumnTA.Connection.Close()
        masterScheduleColumnTA.Dispose()
        masterScheduleColumnTA = Nothing

        ' CStr formats these dates using the current culture, so the query receives text. The
        ' other fill calls pass Date values.
        appointmentTA.FillScheduledAppointments(Me.Appointment, ClinicID, CStr(StartDate), CStr(EndDate))
        appointmentTA.Connection.Close()
        appointmentTA.Dispose()
        appointmentTA = Nothing

        ' Resources, durations and update history get the clinic ID but no dates.
        scheduleResourceTa.FillScheduledAppointments(Me.ScheduleResource, ClinicID)
        scheduleResourceTa.Connection.Close()
        scheduleResourceTa.Dispose()
        scheduleResourceTa = Nothing

        ' Durations use FillScheduledAppointments with the clinic only, a different query method
        ' than the FillByClinicID used by the other two clinic fills.
        durationTa.FillScheduledAppointments(Me.AppointmentDuration, ClinicID)
        durationTa.Connection.Close()
        durationTa.Dispose()
        durationTa = Nothing

        ' The update history is filled last. Like the resources and durations, it receives no
        ' dates.
        updateHistoryTa.FillScheduledAppointments(Me.MasterScheduleUpdateHistory, ClinicID)
        updateHistoryTa.Connection.Close()
        updateHistoryTa.Dispose()


    End Sub

    ''' <summary>
    ''' Loads the child rows of one appointment into the existing tables. Master schedules, columns,
    ''' resources and durations are not loaded here.
    ''' </summary>
    Sub FillAppointmentDetails(ByVal aptId As Guid)

        ' Only aptId selects rows. No clinic or date is passed, so every table filled here is
        ' limited by that one appointment ID and by each adapter's FillAppointmentDetails query.
        Dim appointmentTA As New SchedulerDataSetTableAdapters.AppointmentTableAdapter
        Dim appointmentParticipantTA As New SchedulerDataSetTableAdapters.AppointmentParticipantTableAdapter
        Dim appointmentNutritionalTa As New SchedulerDataSetTableAdapters.AppointmentNutritionalCounselingPointTableAdapter
        Dim appointmentDisplayOnlyInfoTa As New SchedulerDataSetTableAdapters.AppointmentParticipantDisplayOnlyInfoTableAdapter
        Dim completedNtrEdTa As New SchedulerDataSetTableAdapters.CompletedNtrEdTableAdapter
        Dim participantCounselingPointTa As New SchedulerDataSetTableAdapters.ParticipantCounselingPointTableAdapter
        Dim signatureImageTa As New SchedulerDataSetTableAdapters.SignatureImageTableAdapter


        ' The appointment row itself is loaded first, and the tables that hang off it follow.
        appointmentTA.FillAppointmentDetails(Me.Appointment, aptId)
        appointmentTA.Connection.Close()
        appointmentTA.Dispose()
        appointmentTA = Nothing

        ' As in the date-range fill, the participant query gets a 60-second timeout. It is set
        ' before the fill so the query runs with it.
        appointmentParticipantTA.SetCommandTimeout(60)
        appointmentParticipantTA.FillAppointmentDetails(Me.AppointmentParticipant, aptId)
        appointmentParticipantTA.Connection.Close()
        appointmentParticipantTA.Dispose()
        appointmentParticipantTA = Nothing

        appointmentNutritionalTa.FillAppointmentDetails(Me.AppointmentNutritionalCounselingPoint, aptId)
        appointmentNutritionalTa.Connection.Close()
        appointmentNutritionalTa.Dispose()
        appointmentNutritionalTa = Nothing

        appointmentDisplayOnlyInfoTa.SetCommandTimeout(60)
        appointmentDisplayOnlyInfoTa.FillAppointmentDetails(Me.AppointmentParticipantDisplayOnlyInfo, aptId)
        appointmentDisplayOnlyInfoTa.Connection.Close()
        appointmentDisplayOnlyInfoTa.Dispose()

        ' Here signatures are filled before completed nutrition education and participant
        ' counseling points. The date-range fill loads them in the other order, and nothing shown
        ' depends on either order.
        signatureImageTa.FillAppointmentDetails(Me.SignatureImage, aptId)
        signatureImageTa.Connection.Close()
        signatureImageTa.Dispose()
        signatureImageTa = Nothing

        completedNtrEdTa.FillAppointmentDetails(Me.CompletedNtrEd, aptId)
        completedNtrEdTa.Connection.Close()
        completedNtrEdTa.Dispose()
        completedNtrEdTa = Nothing

        ' Participant counseling points are the last table filled. Each of the seven fills closes
        ' its connection before the next one opens.
        participantCounselingPointTa.FillAppointmentDetails(Me.ParticipantCounselingPoint, aptId)
        participantCounselingPointTa.Connection.Close()
        participantCounselingPointTa.Dispose()
        participantCounselingPointTa = Nothing


    End Sub

    ''' <summary>
    ''' Wrapper method to carry out updates of the contents of the base scheduler dataset back to
    ''' the database. The order in which the tables are updated is based on referential integrity.
    ''' </summary>
    Public Overridable Sub SaveSchedulerDataSet()
        ' Deleted rows go child table first, then parent, and added or changed rows go parent
        ' first, then child. A delete never meets a row that still points at it, and an insert
        ' always finds its parent row already saved. Keep this mirrored order when adding a table.
        Dim masterScheduleTA As New SchedulerDataSetTableAdapters.MasterScheduleTableAdapter
        ' Ten adapters are created up front. Each connection is closed only after that table's
        ' last Update pass. MasterScheduleUpdateHistory and AppointmentParticipantDisplayOnlyInfo
        ' get no Update here, so pending changes to their rows stay in the dataset.
        Dim masterScheduleColumnTA As New SchedulerDataSetTableAdapters.MasterScheduleColumnTableAdapter
        Dim scheduleResourceTa As New SchedulerDataSetTableAdapters.ScheduleResourceTableAdapter
        Dim appointmentTA As New SchedulerDataSetTableAdapters.AppointmentTableAdapter
        Dim appointmentParticipantTA As New SchedulerDataSetTableAdapters.AppointmentParticipantTableAdapter
        Dim appointmentNutritionalTa As New SchedulerDataSetTableAdapters.AppointmentNutritionalCounselingPointTableAdapter
        Dim completedNtrEdTa As New SchedulerDataSetTableAdapters.CompletedNtrEdTableAdapter
        Dim participantCounselingPointTa As New SchedulerDataSetTableAdapters.ParticipantCounselingPointTableAdapter
        Dim signatureImageTa As New SchedulerDataSetTableAdapters.SignatureImageTableAdapter
        Dim durationTa As New SchedulerDataSetTableAdapters.AppointmentDurationTableAdapter
        ' The same array is reused for every Select. Each Update must finish before the next
        ' Select replaces it.
        Dim rows() As System.Data.DataRow

        ' Deleted schedule columns are sent before deleted master schedules. Added and changed
        ' rows are sent the other way round, schedules before columns.
        rows = Me.MasterScheduleColumn.Select(Nothing, Nothing, DataViewRowState.Deleted)
        ' When the array is empty, Update sends nothing. Rows that update without error have their
        ' changes accepted, so deleted rows leave the table and the next Select no longer returns
        ' them.
        masterScheduleColumnTA.Update(rows)
        ' For a schedule deleted together with its two columns, the two column rows go out on the
        ' pass above, and this pass then sends the schedule row.
        rows = Me.MasterSchedule.Select(Nothing, Nothing, DataViewRowState.Deleted)
        masterScheduleTA.Update(rows)

        ' Added and ModifiedCurrent are selected together so inserts and edits to the same table
        ' go out in one call. ModifiedCurrent returns the current version of each edited row.
        rows = Me.MasterSchedule.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        ' For example, a table with 1 added, 2 edited, 1 deleted and 5 unchanged rows yields 3
        ' rows here. The deleted row was already sent, and unchanged rows are never selected.
        masterScheduleTA.Update(rows)

        ' The master schedule adapter is finished at this point. The column adapter stays open
        ' because its added and changed rows are sent after the schedule resources.
        masterScheduleTA.Connection.Close()
        masterScheduleTA.Dispose()
        masterScheduleTA = Nothing

        ' Schedule resources are saved after the deleted schedule columns and before the added and
        ' changed ones, which point at them.
        rows = Me.ScheduleResource.Select(Nothing, Nothing, DataViewRowState.Deleted)
        ' Resource deletes and inserts run back to back. Any column that pointed at a deleted
        ' resource was deleted on the first column pass, before this call.
        scheduleResourceTa.Update(rows)

        rows = Me.ScheduleResource.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        scheduleResourceTa.Update(rows)
        scheduleResourceTa.Connection.Close()
        scheduleResourceTa.Dispose()
        scheduleResourceTa = Nothing

        ' Added and changed schedule columns go out only after both their master schedules and
        ' their resources have been inserted or updated.
        rows = Me.MasterScheduleColumn.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        masterScheduleColumnTA.Update(rows)
        masterScheduleColumnTA.Connection.Close()
        masterScheduleColumnTA.Dispose()
        masterScheduleColumnTA = Nothing


        ' The appointment tables are deleted in the order counseling points, then participants,
        ' then appointments. They are inserted in the reverse order, appointments first.
        rows = Me.AppointmentNutritionalCounselingPoint.Select(Nothing, Nothing, DataViewRowState.Deleted)
        ' Counseling points are deleted before participants and appointments. For example,
        ' removing one appointment with two participants and three counseling points sends the
        ' three points, then the two participants, then the appointment.
        appointmentNutritionalTa.Update(rows)


        ' Participant deletes sit between the counseling point and appointment deletes, matching
        ' the mirrored order of the insert passes below.
        rows = Me.AppointmentParticipant.Select(Nothing, Nothing, DataViewRowState.Deleted)
        appointmentParticipantTA.Update(rows)

        rows = Me.Appointment.Select(Nothing, Nothing, DataViewRowState.Deleted)
        ' An exception from any Update ends the method here. Tables already updated keep their
        ' accepted changes, and every later table keeps its pending rows unsent.
        appointmentTA.Update(rows)

        rows = Me.Appointment.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        ' Appointments are inserted and updated before participants and counseling points, so each
        ' new child row finds its appointment already saved.
        appointmentTA.Update(rows)

        rows = Me.AppointmentParticipant.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        appointmentParticipantTA.Update(rows)


        ' Counseling points are the last of the appointment tables sent, after the participants
        ' they follow on the delete side.
        rows = Me.AppointmentNutritionalCounselingPoint.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        appointmentNutritionalTa.Update(rows)
        ' The three appointment adapters are closed only after all six passes, because each
        ' adapter serves both a delete pass and an insert pass.
        appointmentTA.Connection.Close()
        appointmentTA.Dispose()
        appointmentTA = Nothing

        appointmentParticipantTA.Connection.Close()
        appointmentParticipantTA.Dispose()
        appointmentParticipantTA = Nothing

        appointmentNutritionalTa.Connection.Close()
        appointmentNutritionalTa.Dispose()
        appointmentNutritionalTa = Nothing

        ' Deleted participant counseling points go before deleted completed nutrition education.
        ' Added and changed rows go after it. Reordering only one half breaks this mirror.
        rows = Me.ParticipantCounselingPoint.Select(Nothing, Nothing, DataViewRowState.Deleted)
        participantCounselingPointTa.Update(rows)

        ' The delete for completed nutrition education follows the participant counseling point
        ' delete, and its insert comes before the counseling point insert.
        rows = Me.CompletedNtrEd.Select(Nothing, Nothing, DataViewRowState.Deleted)
        completedNtrEdTa.Update(rows)

        rows = Me.CompletedNtrEd.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        completedNtrEdTa.Update(rows)

        rows = Me.ParticipantCounselingPoint.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        participantCounselingPointTa.Update(rows)

        ' Both adapters are closed only after their four passes. Closing either one earlier would
        ' leave it without a connection for its second pass.
        completedNtrEdTa.Connection.Close()
        completedNtrEdTa.Dispose()
        completedNtrEdTa = Nothing

        participantCounselingPointTa.Connection.Close()
        participantCounselingPointTa.Dispose()
        participantCounselingPointTa = Nothing

        ' Signature images are not ordered around any other table here. Their delete pass and
        ' their insert pass simply run back to back.
        rows = Me.SignatureImage.Select(Nothing, Nothing, DataViewRowState.Deleted)
        signatureImageTa.Update(rows)

        rows = Me.SignatureImage.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        signatureImageTa.Update(rows)
        signatureImageTa.Connection.Close()
        signatureImageTa.Dispose()
        signatureImageTa = Nothing


        ' Appointment durations are saved last, after every table above, with the same
        ' delete-then-insert pair of passes.
        rows = Me.AppointmentDuration.Select(Nothing, Nothing, DataViewRowState.Deleted)
        durationTa.Update(rows)

        rows = Me.AppointmentDuration.Select(Nothing, Nothing, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent)
        durationTa.Update(rows)
        durationTa.Connection.Close()
        durationTa.Dispose()

    End Sub

    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MasterScheduleDataTable
        Inherits Global.System.Data.TypedTableBase(Of MasterScheduleRow)
        
        ''' <summary>
        ''' Each column field caches a column of this table. InitClass sets them when a new table
        ''' builds its columns, and InitVars rebinds them by name after deserialization or Clone.
        ''' The typed properties and AddMasterScheduleRow read them.
        ''' </summary>
        Private columnId As Global.System.Data.DataColumn
        
        Private columnCln_ID As Global.System.Data.DataColumn
        
        Private columnHolidayName As Global.System.Data.DataColumn
        
        Private columnInsertStfpID As Global.System.Data.DataColumn
        
        Private columnInsertDt As Global.System.Data.DataColumn
        
        Private columnModifyStfpID As Global.System.Data.DataColumn
        
        Private columnModifyDt As Global.System.Data.DataColumn
        
        Private columnMasterScheduleDt As Global.System.Data.DataColumn
        
        Private columnOpenTime As Global.System.Data.DataColumn
        
        Private columnCloseTime As Global.System.Data.DataColumn
        
        Private columnClosedReason As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' The four typed events are raised from the OnRow overrides below, each after the matching
        ''' base DataTable event and only when a handler is attached.
        ''' </summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event MasterScheduleRowChanging As MasterScheduleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event MasterScheduleRowChanged As MasterScheduleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event MasterScheduleRowDeleting As MasterScheduleRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Event MasterScheduleRowDeleted As MasterScheduleRowChangeEventHandler
        
        ''' <summary>
        ''' This constructor builds a complete empty table: it sets the name, then InitClass creates
        ''' every column and the key constraint.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' The table name must match the name the dataset and adapters use for this table.
            Me.TableName = "MasterSchedule"
            ' BeginInit and EndInit bracket column setup, so the table is only treated as
            ' initialized once every column exists.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' This constructor copies only table settings from another table. No columns are created
        ''' and InitVars is not called here, so every column field stays Nothing until something
        ''' binds them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' table must belong to a dataset, because the comparisons below read table.DataSet. A
            ' table with no dataset makes the first comparison throw.
            Me.TableName = table.TableName
            ' Case sensitivity, locale and namespace are copied only where the source table
            ' differs from its dataset. Otherwise the values stay inherited from the dataset
            ' rather than fixed on the table.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their ToString names. Two culture objects with the same name
            ' therefore count as equal, and the locale is left inherited.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied every time, with no comparison against the
            ' dataset.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The base constructor restores the table from the serialization info. The typed column
        ''' fields are not part of that state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' After deserialization the column fields are empty until InitVars binds them to the
            ' restored columns.
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each column property returns its cached field. It returns Nothing while neither
        ''' InitClass nor InitVars has run, as after the Friend constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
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
        Public ReadOnly Property HolidayNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHolidayName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property InsertStfpIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsertStfpID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property InsertDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsertDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ModifyStfpIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifyStfpID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ModifyDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModifyDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property MasterScheduleDtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasterScheduleDt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property OpenTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOpenTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property CloseTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCloseTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public ReadOnly Property ClosedReasonColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClosedReason
            End Get
        End Property
        
        ''' <summary>
        ''' Rows.Count includes rows marked Deleted until their changes are accepted. After a Delete
        ''' and before SaveSchedulerDataSet, Count stays the same.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' An index outside 0 to Count - 1 makes Rows(index) throw. The cast succeeds because
        ''' NewRowFromBuilder creates every row of this table as a MasterScheduleRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MasterScheduleRow
            Get
                Return CType(Me.Rows(index),MasterScheduleRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The row must come from NewMasterScheduleRow on this table. Rows.Add rejects a row that
        ''' belongs to another table or is already in this one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Sub AddMasterScheduleRow(ByVal row As MasterScheduleRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The values must arrive in the column order built by InitClass. A duplicate Id violates
        ''' Constraint1 when the row is added, and then the row is not added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overloads Function AddMasterScheduleRow(ByVal Id As System.Guid, ByVal Cln_ID As System.Guid, ByVal HolidayName As String, ByVal InsertStfpID As System.Guid, ByVal InsertDt As Date, ByVal ModifyStfpID As System.Guid, ByVal ModifyDt As Date, ByVal MasterScheduleDt As System.DateTimeOffset, ByVal OpenTime As System.DateTimeOffset, ByVal CloseTime As System.DateTimeOffset, ByVal ClosedReason As String) As MasterScheduleRow
            Dim rowMasterScheduleRow As MasterScheduleRow = CType(Me.NewRow,MasterScheduleRow)
            ' Array positions map to columns by ordinal: position 0 is Id and position 10 is
            ' ClosedReason. Reordering the columns in InitClass would shift every value into the
            ' wrong column.
            Dim columnValuesArray() As Object = New Object() {Id, Cln_ID, HolidayName, InsertStfpID, InsertDt, ModifyStfpID, ModifyDt, MasterScheduleDt, OpenTime, CloseTime, ClosedReason}
            ' ItemArray checks each value against its column. For example, a 51-character
            ' HolidayName exceeds the MaxLength of 50 and is rejected before the row reaches
            ' Rows.Add.
            rowMasterScheduleRow.ItemArray = columnValuesArray
            ' The new row enters the table as Added. SaveSchedulerDataSet picks it up with its
            ' Added-or-ModifiedCurrent select.
            Me.Rows.Add(rowMasterScheduleRow)
            Return rowMasterScheduleRow
        End Function
        
        ''' <summary>
        ''' Rows.Find searches on the primary key, which the constraint on Id sets in InitClass. It
        ''' returns Nothing when no row has that Id.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function FindById(ByVal Id As System.Guid) As MasterScheduleRow
            Return CType(Me.Rows.Find(New Object() {Id}),MasterScheduleRow)
        End Function
        
        ''' <summary>
        ''' The base Clone copies the schema into a new instance from CreateInstance. InitVars then
        ''' points the cached fields at the clone's own columns by name, so its typed properties do
        ''' not address this table's columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MasterScheduleDataTable = CType(MyBase.Clone,MasterScheduleDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' The base class calls CreateInstance when it needs a new table of the same type, as in
        ''' Clone, so the copy stays a MasterScheduleDataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MasterScheduleDataTable()
        End Function
        
        ''' <summary>
        ''' Each lookup is by column name, so a name missing from Columns leaves that field Nothing
        ''' rather than failing here. The names must match the ones used in InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnCln_ID = MyBase.Columns("Cln_ID")
            Me.columnHolidayName = MyBase.Columns("HolidayName")
            Me.columnInsertStfpID = MyBase.Columns("InsertStfpID")
            Me.columnInsertDt = MyBase.Columns("InsertDt")
            Me.columnModifyStfpID = MyBase.Columns("ModifyStfpID")
            Me.columnModifyDt = MyBase.Columns("ModifyDt")
            Me.columnMasterScheduleDt = MyBase.Columns("MasterScheduleDt")
            Me.columnOpenTime = MyBase.Columns("OpenTime")
            Me.columnCloseTime = MyBase.Columns("CloseTime")
            Me.columnClosedReason = MyBase.Columns("ClosedReason")
        End Sub
        
        ''' <summary>
        ''' Columns are added in a fixed order that sets their ordinals. AddMasterScheduleRow relies
        ''' on that order when it fills ItemArray.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnCln_ID = New Global.System.Data.DataColumn("Cln_ID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCln_ID)
            Me.columnHolidayName = New Global.System.Data.DataColumn("HolidayName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHolidayName)
            Me.columnInsertStfpID = New Global.System.Data.DataColumn("InsertStfpID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertStfpID)
            Me.columnInsertDt = New Global.System.Data.DataColumn("InsertDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsertDt)
            Me.columnModifyStfpID = New Global.System.Data.DataColumn("ModifyStfpID", GetType(Global.System.Guid), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifyStfpID)
            Me.columnModifyDt = New Global.System.Data.DataColumn("ModifyDt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModifyDt)
            Me.columnMasterScheduleDt = New Global.System.Data.DataColumn("MasterScheduleDt", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterScheduleDt)
            Me.columnOpenTime = New Global.System.Data.DataColumn("OpenTime", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOpenTime)
            Me.columnCloseTime = New Global.System.Data.DataColumn("CloseTime", GetType(Global.System.DateTimeOffset), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloseTime)
            Me.columnClosedReason = New Global.System.Data.DataColumn("ClosedReason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClosedReason)
            ' The True argument makes Constraint1 the table's primary key on Id. FindById relies
            ' on that, and duplicate Ids are rejected when rows are added.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.columnId.AllowDBNull = false
            Me.columnId.Unique = true
            ' The clinic, insert and modify columns must hold a value in every row. HolidayName,
            ' MasterScheduleDt, OpenTime, CloseTime and ClosedReason may stay DBNull.
            Me.columnCln_ID.AllowDBNull = false
            ' Strings longer than these limits are rejected when set: 50 characters for
            ' HolidayName and 100 for ClosedReason.
            Me.columnHolidayName.MaxLength = 50
            Me.columnInsertStfpID.AllowDBNull = false
            Me.columnInsertDt.AllowDBNull = false
            Me.columnModifyStfpID.AllowDBNull = false
            Me.columnModifyDt.AllowDBNull = false
            Me.columnClosedReason.MaxLength = 100
        End Sub
        
        ''' <summary>
        ''' The new row is detached and has the table's columns. It joins the table only through
        ''' AddMasterScheduleRow or Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Function NewMasterScheduleRow() As MasterScheduleRow
            Return CType(Me.NewRow,MasterScheduleRow)
        End Function
        
        ''' <summary>
        ''' The base class calls this for every new row, which is why the casts to MasterScheduleRow
        ''' elsewhere in this table succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MasterScheduleRow(builder)
        End Function
        
        ''' <summary>
        ''' GetRowType reports the typed row class, matching the rows that NewRowFromBuilder
        ''' creates.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MasterScheduleRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so untyped RowChanged listeners see the change before typed
        ''' ones. Checking the hidden event field skips building the typed argument when no handler
        ''' is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MasterScheduleRowChangedEvent) Is Nothing) Then
                RaiseEvent MasterScheduleRowChanged(Me, New MasterScheduleRowChangeEvent(CType(e.Row,MasterScheduleRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Changing runs before the change is committed. A handler of either the base or the typed
        ''' event that throws stops the change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MasterScheduleRowChangingEvent) Is Nothing) Then
                RaiseEvent MasterScheduleRowChanging(Me, New MasterScheduleRowChangeEvent(CType(e.Row,MasterScheduleRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Deleted fires after the row is marked Deleted. The row stays in Rows until its changes
        ''' are accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MasterScheduleRowDeletedEvent) Is Nothing) Then
                RaiseEvent MasterScheduleRowDeleted(Me, New MasterScheduleRowChangeEvent(CType(e.Row,MasterScheduleRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Deleting fires before the delete is applied, base event first, then the typed one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MasterScheduleRowDeletingEvent) Is Nothing) Then
                RaiseEvent MasterScheduleRowDeleting(Me, New MasterScheduleRowChangeEvent(CType(e.Row,MasterScheduleRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove drops the row outright instead of marking it Deleted. SaveSchedulerDataSet
        ''' selects Deleted rows, so a row removed here is never deleted from the database.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Sub RemoveMasterScheduleRow(ByVal row As MasterScheduleRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' The type built here carries two wildcards and two fixed attributes that identify the
        ''' dataset namespace and this table's type name. The dataset schema is then added to xs in
        ''' the same way as in GetTypedDataSetSchema.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "15.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As SchedulerDataSet = New SchedulerDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard accepts elements from the XML Schema namespace, so an inline
            ' schema can come before the data.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' MinOccurs 0 and MaxOccurs Decimal.MaxValue let this wildcard match any number of
            ' elements, none included. Lax processing validates only the elements whose
            ' declarations are known.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard takes elements from the diffgram namespace. MinOccurs 1 with the
            ' default MaxOccurs means exactly one such element.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            ' The namespace attribute's fixed value is read from a new dataset instance, so it
            ' always equals the dataset's own namespace.
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            ' tableTypeName is fixed to this class's name and tells a reader which typed table the
            ' content belongs to.
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MasterScheduleDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' From here on, the check and comparison match GetTypedDataSetSchema: candidates with
            ' the same target namespace are written out and compared with the dataset schema byte
            ' by byte.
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
            ' The dataset schema is added only when no existing candidate matched. The wildcard
            ' type is returned in both cases.
            xs.Add(dsSchema)
            Return type
        End Function
        
    End Class

End Class

Namespace SchedulerDataSetTableAdapters

    Partial Public Class AppointmentParticipantTableAdapter
        ''' <summary>
        ''' Sets the timeout, in seconds, of the adapter's query commands.
        ''' </summary>
        Public Sub SetCommandTimeout(ByVal seconds As Integer)
            ' Every command in CommandCollection gets the same timeout, and only those commands
            ' are changed. SqlCommand counts 0 as no limit and rejects negative values, so a
            ' negative seconds value throws.
            For Each command As System.Data.SqlClient.SqlCommand In Me.CommandCollection
                command.CommandTimeout = seconds
            Next
        End Sub
    End Class

    Partial Public Class AppointmentParticipantDisplayOnlyInfoTableAdapter
        ''' <summary>
        ''' Sets the timeout, in seconds, of the adapter's query commands.
        ''' </summary>
        Public Sub SetCommandTimeout(ByVal seconds As Integer)
            ' The timeout must be set before a fill runs to affect it. Each fill method here calls
            ' this right before its fill query and uses 60 seconds.
            For Each command As System.Data.SqlClient.SqlCommand In Me.CommandCollection
                command.CommandTimeout = seconds
            Next
        End Sub
    End Class

End Namespace
