''' <summary>
''' Tests the generated table adapters against the database: each test prepares rows, reads them
''' through an adapter's Fill or GetData methods and checks the typed rows that come back. A
''' ClinicDay built from a clinic ID and a date is expected to supply an appointment and a
''' participant for that day, and its ID properties are what the adapters are queried by. A second
''' ClinicDay with the same clinic ID a week later gives that clinic a second appointment
''' participant. Fresh Guid clinic IDs mean that counts per clinic see only the test's own rows.
''' </summary>
Public Class AdapterTests

    ''' <summary>
    ''' A fixed date makes expected values such as Day.AddDays(30) exact on every run.
    ''' </summary>
    Private Shared ReadOnly Day As New Date(2026, 4, 13)

    <Fact>
    Public Sub AppointmentParticipantDisplayFillReturnsTheParticipantsWithTheirDisplayColumns()
        Dim clinic As New ClinicDay(Guid.NewGuid(), Day)
        Dim adapter As New AppointmentParticipantDisplayDataSetTableAdapters.AppointmentParticipantDisplayTableAdapter()
        Dim table As New AppointmentParticipantDisplayDataSet.AppointmentParticipantDisplayDataTable()

        adapter.Fill(table, clinic.AppointmentID)

        Dim row = table.Single()
        Assert.Equal(clinic.PartID, row.Part_ID)
        Assert.Equal("Ana Lopez Jr", row.Name)
        Assert.Equal("ACTV", row.WICStatusCd)
        ' The expected value keeps its trailing spaces because the participant type code comes
        ' back padded to its fixed character width.
        Assert.Equal("C   ", row.ParticipantTypeCD)
        Assert.True(row.FosterChildIn)
        Assert.True(row.IsMiscarriageInNull())
        Assert.Equal(Day.AddDays(30), row.DueDt)
        Assert.Equal("CERT", row.AppointmentTypeCd)

        ' A middle name stands between first and last name.
        ClinicDay.Execute("UPDATE FamilyMember SET MiddleName = 'Sofia' WHERE ID IN (SELECT FMem_ID FROM Participant WHERE ID = @p0)", clinic.PartID)
        adapter.Fill(table, clinic.AppointmentID)
        Assert.Equal("Ana Sofia Lopez Jr", table.Single().Name)
    End Sub

    <Fact>
    Public Sub AppointmentParticipantAdapterFillsByClinicAndRangeAndUpdates()
        Dim clinic As New ClinicDay(Guid.NewGuid(), Day)
        Dim later As New ClinicDay(clinic.ClinicID, Day.AddDays(7))
        Dim adapter As New AppointmentParticipantDisplayDataSetTableAdapters.AppointmentParticipantTableAdapter()
        Dim ds As New AppointmentParticipantDisplayDataSet()

        adapter.FillByClinicID(ds.AppointmentParticipant, clinic.ClinicID)
        ' There are two rows, one from each ClinicDay for this clinic; the range from Day to Day
        ' plus one keeps only the first.
        Assert.Equal(2, ds.AppointmentParticipant.Count)
        adapter.FillByClinicIDAndDateRange(ds.AppointmentParticipant, clinic.ClinicID, Day, Day.AddDays(1))
        Dim participant = ds.AppointmentParticipant.Single()
        Assert.Equal(clinic.AppointmentParticipantID, participant.ID)

        ' A second reader still holds the old values when the first one saves a change.
        Dim stale = adapter.GetDataByClinicIDAndDateRange(clinic.ClinicID, Day, Day.AddDays(1))
        participant.AppointmentStatusCd = "KEPT"
        Assert.Equal(1, adapter.Update(ds.AppointmentParticipant))
        Assert.Equal("KEPT", adapter.GetDataByClinicIDAndDateRange(clinic.ClinicID, Day, Day.AddDays(1)).Single().AppointmentStatusCd)

        stale.Single().AppointmentStatusCd = "MISS"
        ' The stale rows still carry the old original values, so the adapter's optimistic update
        ' matches no row and reports the concurrency failure instead of overwriting KEPT.
        Assert.Throws(Of System.Data.DBConcurrencyException)(Sub() adapter.Update(stale))
    End Sub

    <Fact>
    Public Sub AppointmentAndMasterScheduleAdaptersGetInsertUpdateAndDelete()
        Dim clinicID = Guid.NewGuid(), staffID = Guid.NewGuid()
        Dim appointments As New SchedulerDataSetTableAdapters.AppointmentTableAdapter()
        Dim schedules As New SchedulerDataSetTableAdapters.MasterScheduleTableAdapter()
        Dim appointmentID = Guid.NewGuid(), scheduleID = Guid.NewGuid()
        Dim start = New DateTimeOffset(Day.AddHours(10), TimeSpan.Zero)

        ' Arguments follow the adapter's column order, with Nothing for null columns; by the later
        ' asserts, "Bring the card" is Note and 12 is MaxStudentNr.
        Assert.Equal(1, appointments.Insert(appointmentID, Nothing, Nothing, clinicID, "NUTR", Nothing, "Class", True, False, False, Nothing, "Bring the card", 12, Nothing, Nothing, "SCHD", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, staffID, Day, staffID, Day, start, start.AddHours(1)))
        Assert.Equal(1, schedules.Insert(scheduleID, clinicID, "Spring", staffID, Day, staffID, Day, New DateTimeOffset(Day, TimeSpan.Zero), Nothing, Nothing, Nothing))
        Assert.Equal("Bring the card", appointments.GetDataByClinicId(clinicID).Single().Note)
        Assert.Equal(12, appointments.GetDataByClinicIDAndDateRange(clinicID, Day, Day.AddDays(1)).Single().MaxStudentNr)
        ' The appointment starts at 10:00 on Day, so a range that begins a day later excludes it.
        Assert.Empty(appointments.GetDataByClinicIDAndDateRange(clinicID, Day.AddDays(1), Day.AddDays(2)))
        Assert.Equal("Spring", schedules.GetDataByClinicIDAndDateRange(clinicID, Day, Day.AddDays(1)).Single().HolidayName)

        Assert.Equal(1, appointments.Update(Nothing, Nothing, clinicID, "NUTR", Nothing, "Class", True, False, False, Nothing, Nothing, 20, Nothing, Nothing, "DONE", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, staffID, Day, staffID, Day.AddDays(1), start, start.AddHours(1), appointmentID))
        ' Here HolidayName is cleared and "Snow" fills ClosedReason, keyed by scheduleID.
        Assert.Equal(1, schedules.Update(clinicID, Nothing, staffID, Day, staffID, Day, New DateTimeOffset(Day, TimeSpan.Zero), Nothing, Nothing, "Snow", scheduleID))
        Dim changed = appointments.GetDataByClinicId(clinicID).Single()
        Assert.Equal(20, changed.MaxStudentNr)
        Assert.True(changed.IsNoteNull())
        Assert.Equal("Snow", schedules.GetDataByClinicID(clinicID).Single().ClosedReason)

        Assert.Equal(1, appointments.Delete(appointmentID))
        Assert.Equal(1, schedules.Delete(scheduleID))
        Assert.Empty(appointments.GetDataByClinicId(clinicID))
        Assert.Empty(schedules.GetDataByClinicID(clinicID))
    End Sub
End Class
