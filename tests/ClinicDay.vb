''' <summary>
''' Test data: one clinic's day, saved through SaveSchedulerDataSet as a caller saves it, with the
''' participant rows that the display queries join and an update history row written directly.
''' </summary>
Public Class ClinicDay
    ''' <summary>
    ''' Every Execute call opens a new connection with this string, and the rows it writes stay in
    ''' the database after the test, since no transaction or cleanup wraps them.
    ''' </summary>
    Public Const ConnectionString As String = "Data Source=localhost;Initial Catalog=WIC;User ID=wic;Password=wic"

    ''' <summary>
    ''' Tests may give two instances the same ClinicID, so one clinic gets two sets of rows, for
    ''' example on two days, and clinic-scoped counts double.
    ''' </summary>
    Public ReadOnly ClinicID As Guid
    ''' <summary>
    ''' All times are hours added to Day, so with Day at midnight the schedule opens at 8:00 and
    ''' closes at 17:00, and the appointment runs from 9:00 to 9:30.
    ''' </summary>
    Public ReadOnly Day As Date
    ''' <summary>
    ''' Each id is fresh per instance, so two instances for one clinic never share a key, and tests
    ''' find each instance's rows by these fields.
    ''' </summary>
    Public ReadOnly ResourceID As Guid = Guid.NewGuid()
    Public ReadOnly DurationID As Guid = Guid.NewGuid()
    Public ReadOnly HistoryID As Guid = Guid.NewGuid()
    Public ReadOnly ScheduleID As Guid = Guid.NewGuid()
    Public ReadOnly AppointmentID As Guid = Guid.NewGuid()
    Public ReadOnly AppointmentParticipantID As Guid = Guid.NewGuid()
    Public ReadOnly PartID As Guid = Guid.NewGuid()
    Public ReadOnly CounselingPointID As Guid = Guid.NewGuid()
    Public ReadOnly CompletedNtrEdID As Guid = Guid.NewGuid()
    Public ReadOnly ParticipantCounselingPointID As Guid = Guid.NewGuid()
    Public ReadOnly SignatureID As Guid = Guid.NewGuid()
    Public ReadOnly StaffID As Guid = Guid.NewGuid()

    Public Sub New(ByVal clinicID As Guid, ByVal day As Date)
        Me.ClinicID = clinicID
        Me.Day = day
        ' The participant rows are written by SQL before the dataset save, so PartID already has
        ' its joined rows when the appointment participant that refers to it is saved.
        WriteParticipant()
        ' The update history row gets only ID and Cln_ID, and it is written directly rather than
        ' through the dataset.
        Execute("INSERT INTO MasterScheduleUpdateHistory (ID, Cln_ID) VALUES (@p0, @p1)", HistoryID, clinicID)

        ' The remaining rows go into one dataset and one SaveSchedulerDataSet call, which must
        ' insert parents first: resource and schedule before the column; appointment before its
        ' participant, counseling point, completed row and signature; and the completed row before
        ' the participant counseling point.
        Dim ds As New SchedulerDataSet()
        Dim resource = ds.ScheduleResource.NewScheduleResourceRow()
        resource.Resource_Id = ResourceID
        resource.Cln_ID = clinicID
        ds.ScheduleResource.AddScheduleResourceRow(resource)
        Dim duration = ds.AppointmentDuration.NewAppointmentDurationRow()
        duration.ID = DurationID
        duration.Cln_ID = clinicID
        ds.AppointmentDuration.AddAppointmentDurationRow(duration)
        Dim schedule = NewSchedule(ds, ScheduleID)
        Dim column = ds.MasterScheduleColumn.NewMasterScheduleColumnRow()
        column.MS_Id = ScheduleID
        column.SR_ID = ResourceID
        ds.MasterScheduleColumn.AddMasterScheduleColumnRow(column)
        NewAppointment(ds, AppointmentID, AppointmentParticipantID)
        Dim point = ds.AppointmentNutritionalCounselingPoint.NewAppointmentNutritionalCounselingPointRow()
        point.ID = CounselingPointID
        point.APT_Id = AppointmentID
        point.NECP_ID = Guid.NewGuid()
        point.InsertStfpID = StaffID
        point.InsertDt = day.AddHours(8)
        ds.AppointmentNutritionalCounselingPoint.AddAppointmentNutritionalCounselingPointRow(point)
        Dim completed = ds.CompletedNtrEd.NewCompletedNtrEdRow()
        completed.ID = CompletedNtrEdID
        completed.APT_Id = AppointmentID
        ds.CompletedNtrEd.AddCompletedNtrEdRow(completed)
        ' The participant counseling point hangs off the completed row, not the appointment, so it
        ' reaches this appointment only through CompletedNtrEd.APT_Id.
        Dim participantPoint = ds.ParticipantCounselingPoint.NewParticipantCounselingPointRow()
        participantPoint.ID = ParticipantCounselingPointID
        participantPoint.CNE_ID = CompletedNtrEdID
        ds.ParticipantCounselingPoint.AddParticipantCounselingPointRow(participantPoint)
        Dim signature = ds.SignatureImage.NewSignatureImageRow()
        signature.ID = SignatureID
        signature.APT_Id = AppointmentID
        ds.SignatureImage.AddSignatureImageRow(signature)
        ds.SaveSchedulerDataSet()
    End Sub

    ''' <summary>A master schedule row for this clinic's day, added to the dataset.</summary>
    Public Function NewSchedule(ByVal ds As SchedulerDataSet, ByVal id As Guid) As SchedulerDataSet.MasterScheduleRow
        ' Uses this instance's ClinicID, StaffID and Day, so tests can add a second schedule for
        ' the same clinic day. New DateTimeOffset with a zero offset throws for a Day of Local
        ' kind unless the machine's offset is zero, so Day must be of Unspecified or Utc kind.
        Dim schedule = ds.MasterSchedule.NewMasterScheduleRow()
        schedule.Id = id
        schedule.Cln_ID = ClinicID
        schedule.InsertStfpID = StaffID
        schedule.InsertDt = Day.AddHours(7)
        schedule.ModifyStfpID = StaffID
        schedule.ModifyDt = Day.AddHours(7)
        ' MasterScheduleDt is Day's midnight at offset zero, the value that the tests' date-range
        ' fills are checked against.
        schedule.MasterScheduleDt = New DateTimeOffset(Day, TimeSpan.Zero)
        schedule.OpenTime = New DateTimeOffset(Day.AddHours(8), TimeSpan.Zero)
        schedule.CloseTime = New DateTimeOffset(Day.AddHours(17), TimeSpan.Zero)
        ds.MasterSchedule.AddMasterScheduleRow(schedule)
        Return schedule
    End Function

    ''' <summary>An appointment at nine on this clinic's day with one participant, added to the dataset.</summary>
    Public Function NewAppointment(ByVal ds As SchedulerDataSet, ByVal id As Guid, ByVal participantRowID As Guid) As SchedulerDataSet.AppointmentRow
        Dim appointment = ds.Appointment.NewAppointmentRow()
        appointment.ID = id
        appointment.Cln_ID = ClinicID
        appointment.BFam_ID = Guid.NewGuid()
        ' Resource_ID is a string column here, so the resource's Guid is stored in its text form.
        appointment.Resource_ID = ResourceID.ToString()
        appointment.AppointmentTypeCd = "CERT"
        appointment.Subject = "Certification"
        appointment.OverBookAllowIn = False
        appointment.WalkInIn = True
        appointment.ExceedProcStandardIn = False
        appointment.MaxStudentNr = 1
        appointment.AppointmentStatusCd = "SCHD"
        appointment.AutoDialFileDt = New DateTimeOffset(Day.AddHours(6), TimeSpan.Zero)
        appointment.InsertStfpID = StaffID
        appointment.InsertDt = Day.AddHours(8)
        appointment.ModifyStfpID = StaffID
        appointment.ModifyDt = Day.AddHours(8)
        appointment.StartTime = New DateTimeOffset(Day.AddHours(9), TimeSpan.Zero)
        appointment.EndTime = New DateTimeOffset(Day.AddHours(9.5), TimeSpan.Zero)
        ds.Appointment.AddAppointmentRow(appointment)
        Dim participant = ds.AppointmentParticipant.NewAppointmentParticipantRow()
        ' The caller picks the participant row ID so a test can find this exact row later; APT_Id
        ' ties it to the appointment built above, and Part_ID ties it to the participant that
        ' WriteParticipant wrote.
        participant.ID = participantRowID
        participant.APT_Id = id
        participant.Part_ID = PartID
        participant.AppointmentTypeCd = "CERT"
        participant.AppointmentStatusCd = "SCHD"
        participant.InsertStfpID = StaffID
        participant.InsertDt = Day.AddHours(8)
        ds.AppointmentParticipant.AddAppointmentParticipantRow(participant)
        Return appointment
    End Function

    ''' <summary>
    ''' The participant of this day's appointment: Ana Lopez Jr, endorsed by Rosa Maria Lopez,
    ''' with the rows that the display queries join.
    ''' </summary>
    Private Sub WriteParticipant()
        ' Only PartID outlives this method. The other ids are local and just chain the rows: the
        ' family, its two members, the participant linking member and endorser, and then the
        ' application with certification and status under it.
        Dim familyID = Guid.NewGuid(), memberID = Guid.NewGuid(), endorserID = Guid.NewGuid()
        Dim applicationID = Guid.NewGuid(), certificationID = Guid.NewGuid()
        Execute("INSERT INTO BenefitFamily (ID, HomePhoneAreaCd, HomePhoneNr, NeedInterpreterIn, FFFamilyID, SpokenLanguage, LA_ID) VALUES (@p0, '555', '1234567', @p1, 41, 'Spanish', @p2)", familyID, True, Guid.NewGuid())
        Execute("INSERT INTO FamilyMember (ID, BFam_ID, FirstName, LastName, LastNameSuffix, ProxyIn, FFMemberID, BirthDt) VALUES (@p0, @p1, 'Ana', 'Lopez', 'Jr', @p2, 7, @p3)", memberID, familyID, False, New Date(2022, 3, 4))
        Execute("INSERT INTO FamilyMember (ID, BFam_ID, FirstName, MiddleName, LastName, ProxyIn, FFMemberID) VALUES (@p0, @p1, 'Rosa', 'Maria', 'Lopez', @p2, 8)", endorserID, familyID, False)
        Execute("INSERT INTO Participant (ID, FMem_ID, EndorserFMem_ID, FMEligibleIn, FosterChildIn, InvestigatorCd) VALUES (@p0, @p1, @p2, @p3, @p4, 'INV1')", PartID, memberID, endorserID, True, True)
        Execute("INSERT INTO Application (ID, Part_ID) VALUES (@p0, @p1)", applicationID, PartID)
        ' Dates are relative to Day: certification ends six months after it, blood work was
        ' collected a week before it, and the inventory item is due thirty days after it.
        Execute("INSERT INTO Certification (ID, App_ID, CertificationEndDt) VALUES (@p0, @p1, @p2)", certificationID, applicationID, Day.AddMonths(6))
        Execute("INSERT INTO ParticipantStatus (ID, App_ID, WICStatusCd, WICStatusDesc) VALUES (@p0, @p1, 'ACTV', 'Active')", Guid.NewGuid(), applicationID)
        Execute("INSERT INTO ParticipantType (ID, Part_ID, ParticipantTypeCD) VALUES (@p0, @p1, 'C')", Guid.NewGuid(), PartID)
        Execute("INSERT INTO BloodWork (ID, Part_ID, CollectionDt) VALUES (@p0, @p1, @p2)", Guid.NewGuid(), PartID, Day.AddDays(-7))
        Execute("INSERT INTO RiskHeader (ID, Cert_ID, Part_ID, HighRiskIn) VALUES (@p0, @p1, @p2, @p3)", Guid.NewGuid(), certificationID, PartID, False)
        Execute("INSERT INTO SerializedInventoryItemHistory (ID, Part_ID, DueDt) VALUES (@p0, @p1, @p2)", Guid.NewGuid(), PartID, Day.AddDays(30))
    End Sub

    Public Shared Sub Execute(ByVal sql As String, ByVal ParamArray values() As Object)
        Using connection As New SqlConnection(ConnectionString), command As New SqlCommand(sql, connection)
            For i = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & i, values(i))
            Next
            connection.Open()
            command.ExecuteNonQuery()
        End Using
    End Sub
End Class
