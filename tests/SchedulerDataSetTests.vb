''' <summary>
''' Checks four of SchedulerDataSet's fill methods, its single-call save and its XML round trip
''' against a live database. Fill tests build ClinicDay fixtures with fresh clinic ids. Each pairs a
''' fixture the fill should load with one it should not, whether another clinic, a later day or
''' another appointment, and uses Single so that a leaked row fails. Save tests edit, delete and add
''' rows in one dataset, call SaveSchedulerDataSet once, then reload into a fresh dataset to see
''' what the database holds. The last tests check that unset nullable columns read back as null and
''' that empty required values are refused.
''' </summary>
Public Class SchedulerDataSetTests

    ''' <summary>
    ''' Day has Unspecified kind, so ClinicDay can build zero-offset DateTimeOffset values from it,
    ''' and the expected times below are Day plus whole or half hours.
    ''' </summary>
    Private Shared ReadOnly Day As New Date(2026, 3, 9)

    <Fact>
    Public Sub FillSchedulerDataByClinicIdLoadsTheClinicsRowsOnly()
        ' Two clinics on the same day: every clinic-scoped table must hold exactly one row, and
        ' Single throws if the other clinic's row leaks in.
        Dim mine As New ClinicDay(Guid.NewGuid(), Day)
        Dim other As New ClinicDay(Guid.NewGuid(), Day)
        Dim ds As New SchedulerDataSet()

        ds.FillSchedulerDataByClinicId(mine.ClinicID)

        Assert.Equal(mine.ScheduleID, ds.MasterSchedule.Single().Id)
        Assert.Equal(mine.ResourceID, ds.MasterScheduleColumn.Single().SR_ID)
        Assert.Equal(mine.AppointmentID, ds.Appointment.Single().ID)
        Assert.Equal(mine.AppointmentParticipantID, ds.AppointmentParticipant.Single().ID)
        Assert.Equal(mine.ResourceID, ds.ScheduleResource.Single().Resource_Id)
        Assert.Equal(mine.CounselingPointID, ds.AppointmentNutritionalCounselingPoint.Single().ID)
        Assert.Equal(mine.PartID, ds.AppointmentParticipantDisplayOnlyInfo.Single().Part_ID)
        Assert.Equal(mine.DurationID, ds.AppointmentDuration.Single().ID)
        ' Completed nutrition education, its counseling points and signatures are loaded whole.
        Assert.NotNull(ds.CompletedNtrEd.FindByID(other.CompletedNtrEdID))
        Assert.NotNull(ds.ParticipantCounselingPoint.FindByID(mine.ParticipantCounselingPointID))
        Assert.NotNull(ds.SignatureImage.FindByID(mine.SignatureID))
    End Sub

    <Fact>
    Public Sub FillSchedulerDataByClinicIdAndDateRangeKeepsToTheRange()
        Dim inside As New ClinicDay(Guid.NewGuid(), Day)
        ' Same clinic, next day, so only the date separates the two fixtures.
        Dim outside As New ClinicDay(inside.ClinicID, Day.AddDays(1))
        Dim ds As New SchedulerDataSet()

        ' The range ends at 23:00 on Day, so the other fixture's schedule at the next midnight and
        ' its 9:00 appointment fall outside it.
        ds.FillSchedulerDataByClinicIdAndDateRange(inside.ClinicID, Day, Day.AddHours(23))

        Assert.Equal(inside.ScheduleID, ds.MasterSchedule.Single().Id)
        Assert.Equal(inside.ScheduleID, ds.MasterScheduleColumn.Single().MS_Id)
        Assert.Equal(inside.AppointmentID, ds.Appointment.Single().ID)
        Assert.Equal(inside.AppointmentParticipantID, ds.AppointmentParticipant.Single().ID)
        Assert.Equal(inside.CounselingPointID, ds.AppointmentNutritionalCounselingPoint.Single().ID)
        Assert.Equal(inside.AppointmentID, ds.AppointmentParticipantDisplayOnlyInfo.Single().APT_Id)
        Assert.Equal(inside.CompletedNtrEdID, ds.CompletedNtrEd.Single().ID)
        Assert.Equal(inside.ParticipantCounselingPointID, ds.ParticipantCounselingPoint.Single().ID)
        Assert.Equal(inside.SignatureID, ds.SignatureImage.Single().ID)
        ' Resources, durations and update history follow the clinic, whatever the dates.
        Assert.Equal(2, ds.ScheduleResource.Count)
        Assert.Equal(2, ds.AppointmentDuration.Count)
        Assert.Equal(2, ds.MasterScheduleUpdateHistory.Count)
        Assert.NotNull(ds.MasterScheduleUpdateHistory.FindByID(outside.HistoryID))

        ' A range that ends a second before midnight keeps the next day's schedule out.
        Dim dayOnly As New SchedulerDataSet()
        dayOnly.FillSchedulerDataByClinicIdAndDateRange(inside.ClinicID, Day, Day.AddDays(1).AddSeconds(-1))
        Assert.Equal(inside.ScheduleID, dayOnly.MasterSchedule.Single().Id)
    End Sub

    <Fact>
    Public Sub FillSchedulerAppointmentsLoadsTheScheduleButNoParticipants()
        Dim clinic As New ClinicDay(Guid.NewGuid(), Day)
        Dim later As New ClinicDay(clinic.ClinicID, Day.AddDays(3))
        Dim ds As New SchedulerDataSet()

        ' The later fixture is three days on, well outside this one-day range.
        ds.FillSchedulerAppointments(clinic.ClinicID, Day, Day.AddDays(1))

        Assert.Equal(clinic.ScheduleID, ds.MasterSchedule.Single().Id)
        Assert.Equal(clinic.ScheduleID, ds.MasterScheduleColumn.Single().MS_Id)
        Assert.Equal(clinic.AppointmentID, ds.Appointment.Single().ID)
        Assert.Equal(2, ds.ScheduleResource.Count)
        Assert.Equal(2, ds.AppointmentDuration.Count)
        Assert.Equal(2, ds.MasterScheduleUpdateHistory.Count)
        ' The appointment loads without its participant rows, display info or completed education.
        Assert.Empty(ds.AppointmentParticipant)
        Assert.Empty(ds.AppointmentParticipantDisplayOnlyInfo)
        Assert.Empty(ds.CompletedNtrEd)
    End Sub

    <Fact>
    Public Sub FillAppointmentDetailsLoadsOneAppointmentWithItsRows()
        Dim clinic As New ClinicDay(Guid.NewGuid(), Day)
        ' Same clinic and same day, so only the appointment id keeps the other fixture out.
        Dim other As New ClinicDay(clinic.ClinicID, Day)
        Dim ds As New SchedulerDataSet()

        ds.FillAppointmentDetails(clinic.AppointmentID)

        Dim appointment = ds.Appointment.Single()
        Assert.Equal(clinic.AppointmentID, appointment.ID)
        Assert.Equal("CERT", appointment.AppointmentTypeCd)
        Assert.Equal("Certification", appointment.Subject)
        Assert.True(appointment.WalkInIn)
        Assert.Equal(1, appointment.MaxStudentNr)
        Assert.Equal(New DateTimeOffset(Day.AddHours(9), TimeSpan.Zero), appointment.StartTime)
        Assert.Equal(New DateTimeOffset(Day.AddHours(9.5), TimeSpan.Zero), appointment.EndTime)
        Assert.Equal(New DateTimeOffset(Day.AddHours(6), TimeSpan.Zero), appointment.AutoDialFileDt)
        ' The Original columns are expected to match the current values right after a fill.
        Assert.Equal(appointment.BFam_ID, appointment.OriginalBFamID)
        Assert.Equal(appointment.ModifyDt, appointment.OriginalModifyDt)
        Assert.Equal(clinic.AppointmentParticipantID, appointment.GetAppointmentParticipantRows().Single().ID)
        Assert.Equal(clinic.CounselingPointID, appointment.GetAppointmentNutritionalCounselingPointRows().Single().ID)
        Dim info = appointment.GetAppointmentParticipantDisplayOnlyInfoRows().Single()
        ' The full name is expected without the suffix that the fixture wrote, while the
        ' endorser's name includes the middle name.
        Assert.Equal("Ana Lopez", info.FullName)
        Assert.Equal("Rosa Maria Lopez", info.EndorserFullName)
        ' Area code and number are expected joined with no separator.
        Assert.Equal("5551234567", info.HomePhone)
        ' The fixture sets both FosterChildIn and NeedInterpreterIn to True, and each indicator
        ' word is expected to be followed by one space, hence the trailing space.
        Assert.Equal("Foster Child Interpreter ", info.Indicators)
        Assert.Equal("Active", info.WICStatusDesc)
        ' Signature and completed rows come only from this appointment, since Single would throw
        ' on the other fixture's rows.
        Assert.Equal(clinic.SignatureID, ds.SignatureImage.Single().ID)
        Assert.Equal(clinic.ParticipantCounselingPointID, ds.CompletedNtrEd.Single().GetParticipantCounselingPointRows().Single().ID)
    End Sub

    <Fact>
    Public Sub SaveSchedulerDataSetWritesInsertsEditsAndDeletesInOneCall()
        Dim kept As New ClinicDay(Guid.NewGuid(), Day)
        ' Both fixtures share clinic and day, so one range fill loads both appointments.
        Dim dropped As New ClinicDay(kept.ClinicID, Day)
        Dim ds As New SchedulerDataSet()
        ds.FillSchedulerDataByClinicIdAndDateRange(kept.ClinicID, Day, Day.AddDays(1))

        ds.Appointment.FindByID(kept.AppointmentID).Subject = "Nutrition class"
        ' The dropped appointment's counseling point and participant are deleted along with it, so
        ' the save must send these child deletes before the appointment's own.
        ds.AppointmentNutritionalCounselingPoint.FindByID(dropped.CounselingPointID).Delete()
        ds.AppointmentParticipant.FindByID(dropped.AppointmentParticipantID).Delete()
        ds.Appointment.FindByID(dropped.AppointmentID).Delete()
        Dim addedID = Guid.NewGuid(), addedParticipantID = Guid.NewGuid()
        ' The new appointment and its participant enter as Added rows in the same dataset, so one
        ' save carries the edit, the deletes and the inserts together.
        kept.NewAppointment(ds, addedID, addedParticipantID)
        ds.SaveSchedulerDataSet()

        ' A fresh dataset reads the database, so the assertions see what the save wrote rather
        ' than rows still in memory.
        Dim reloaded As New SchedulerDataSet()
        reloaded.FillSchedulerDataByClinicIdAndDateRange(kept.ClinicID, Day, Day.AddDays(1))
        Assert.Equal("Nutrition class", reloaded.Appointment.FindByID(kept.AppointmentID).Subject)
        Assert.Null(reloaded.Appointment.FindByID(dropped.AppointmentID))
        Assert.Null(reloaded.AppointmentParticipant.FindByID(dropped.AppointmentParticipantID))
        Assert.NotNull(reloaded.Appointment.FindByID(addedID))
        Assert.Equal(addedID, reloaded.AppointmentParticipant.FindByID(addedParticipantID).APT_Id)
    End Sub

    <Fact>
    Public Sub AFilledDataSetCrossesXmlWithItsRows()
        Dim clinic As New ClinicDay(Guid.NewGuid(), Day)
        Dim ds As New SchedulerDataSet()
        ds.FillSchedulerDataByClinicIdAndDateRange(clinic.ClinicID, Day, Day.AddDays(1))
        ' Two paths are checked: XmlSerializer on the whole dataset, and the dataset's own
        ' WriteXml and ReadXml.
        Dim serializer As New System.Xml.Serialization.XmlSerializer(GetType(SchedulerDataSet))
        Dim text As New System.IO.StringWriter()
        Dim written As New System.IO.StringWriter()

        serializer.Serialize(text, ds)
        Dim copy = CType(serializer.Deserialize(New System.IO.StringReader(text.ToString())), SchedulerDataSet)
        ds.WriteXml(written)
        Dim read As New SchedulerDataSet()
        read.ReadXml(New System.IO.StringReader(written.ToString()))

        For Each table As System.Data.DataTable In ds.Tables
            ' Each table, found by name in both copies, must keep its row count, empty tables
            ' included.
            Assert.Equal(table.Rows.Count, copy.Tables(table.TableName).Rows.Count)
            Assert.Equal(table.Rows.Count, read.Tables(table.TableName).Rows.Count)
        Next
        Assert.Equal("Certification", copy.Appointment.FindByID(clinic.AppointmentID).Subject)
        ' The relation from appointment to participant must survive, not only the rows.
        Assert.Equal(clinic.AppointmentID, copy.Appointment.Single().GetAppointmentParticipantRows().Single().APT_Id)
        Assert.Equal(clinic.ParticipantCounselingPointID, read.CompletedNtrEd.Single().GetParticipantCounselingPointRows().Single().ID)
    End Sub

    <Fact>
    Public Sub SaveOrderMeetsTheForeignKeysAndABrokenOneIsRefused()
        Dim clinic As New ClinicDay(Guid.NewGuid(), Day)
        Dim ds As New SchedulerDataSet()
        ds.FillSchedulerDataByClinicIdAndDateRange(clinic.ClinicID, Day, Day.AddDays(1))

        ' Parents deleted with their children, and new parents saved with new children in one call.
        ds.MasterScheduleColumn.Single().Delete()
        ds.MasterSchedule.Single().Delete()
        ds.ParticipantCounselingPoint.Single().Delete()
        ds.CompletedNtrEd.Single().Delete()
        Dim scheduleID = Guid.NewGuid(), completedID = Guid.NewGuid()
        clinic.NewSchedule(ds, scheduleID)
        ' The new column needs a resource as well, so one is added for the same clinic.
        Dim resource = ds.ScheduleResource.NewScheduleResourceRow()
        resource.Resource_Id = Guid.NewGuid()
        resource.Cln_ID = clinic.ClinicID
        ds.ScheduleResource.AddScheduleResourceRow(resource)
        Dim column = ds.MasterScheduleColumn.NewMasterScheduleColumnRow()
        column.MS_Id = scheduleID
        column.SR_ID = resource.Resource_Id
        ds.MasterScheduleColumn.AddMasterScheduleColumnRow(column)
        Dim completed = ds.CompletedNtrEd.NewCompletedNtrEdRow()
        completed.ID = completedID
        completed.APT_Id = clinic.AppointmentID
        ds.CompletedNtrEd.AddCompletedNtrEdRow(completed)
        Dim point = ds.ParticipantCounselingPoint.NewParticipantCounselingPointRow()
        point.ID = Guid.NewGuid()
        point.CNE_ID = completedID
        ds.ParticipantCounselingPoint.AddParticipantCounselingPointRow(point)
        ds.SaveSchedulerDataSet()

        Dim reloaded As New SchedulerDataSet()
        reloaded.FillSchedulerDataByClinicIdAndDateRange(clinic.ClinicID, Day, Day.AddDays(1))
        ' Single confirms that the old column is gone and only the new one remains.
        Assert.Equal(scheduleID, reloaded.MasterScheduleColumn.Single().MS_Id)
        Assert.Equal(resource.Resource_Id, reloaded.MasterScheduleColumn.Single().SR_ID)
        Assert.Equal(completedID, reloaded.ParticipantCounselingPoint.Single().CNE_ID)

        ' A participant of an appointment that does not exist breaks FK_AppointmentParticipant_Appointment.
        reloaded.AppointmentParticipant.Single().APT_Id = Guid.NewGuid()
        ' The SqlException propagates out of SaveSchedulerDataSet to the caller.
        Assert.Throws(Of SqlException)(Sub() reloaded.SaveSchedulerDataSet())
    End Sub

    <Fact>
    Public Sub NullableColumnsAreWrittenAndReadAsNull()
        Dim clinic As New ClinicDay(Guid.NewGuid(), Day)

        Dim ds As New SchedulerDataSet()
        ds.FillAppointmentDetails(clinic.AppointmentID)
        Dim appointment = ds.Appointment.Single()
        ' The adapter is called directly, outside any dataset fill, to read the schedule's
        ' nullable column.
        Dim schedules As New SchedulerDataSetTableAdapters.MasterScheduleTableAdapter()

        ' The fixture never sets these columns, so they must read back as DBNull, which the
        ' Is...Null methods report.
        Assert.True(appointment.IsNoteNull())
        Assert.True(appointment.IsNEClass_IDNull())
        Assert.True(appointment.IsUpdatedMaxStudentNrNull())
        Assert.True(schedules.GetDataByClinicID(clinic.ClinicID).Single().IsHolidayNameNull())
        Assert.True(ds.AppointmentParticipantDisplayOnlyInfo.Single().IsDoNotCallInNull())
    End Sub

    <Fact>
    Public Sub ARequiredValueLeftEmptyIsRefused()
        Dim ds As New SchedulerDataSet()
        ' Only ID and Cln_ID are set; every other column is left unset.
        Dim appointment = ds.Appointment.NewAppointmentRow()
        appointment.ID = Guid.NewGuid()
        appointment.Cln_ID = Guid.NewGuid()

        ' The dataset refuses the row when it is added, before any database call, because columns
        ' that disallow nulls are still empty.
        Assert.Throws(Of System.Data.NoNullAllowedException)(Sub() ds.Appointment.AddAppointmentRow(appointment))
        Dim adapter As New SchedulerDataSetTableAdapters.AppointmentTableAdapter()
        Dim start = New DateTimeOffset(Day, TimeSpan.Zero)
        ' Nothing passed for required arguments is expected to raise ArgumentNullException from
        ' the adapter rather than reach the database as NULL.
        Assert.Throws(Of ArgumentNullException)(Sub() adapter.Insert(Guid.NewGuid(), Nothing, Nothing, Guid.NewGuid(), Nothing, Nothing, Nothing, False, False, False, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Guid.NewGuid(), Day, Guid.NewGuid(), Day, start, start))
    End Sub
End Class
