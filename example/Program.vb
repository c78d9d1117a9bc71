''' <summary>
''' The short example: saves a day's master schedule and an appointment with a participant for a
''' clinic, then loads the clinic's day back and prints what it loaded.
''' </summary>
Module Program
    Sub Main()
        ' The same clinic ID goes on the schedule and on the appointment, and it is the ID the
        ' load further down asks for; one staff ID fills every insert and modify column.
        Dim clinicID = Guid.NewGuid(), staffID = Guid.NewGuid()
        Dim day = Date.Today
        Dim ds As New SchedulerDataSet()

        Dim schedule = ds.MasterSchedule.NewMasterScheduleRow()
        schedule.Id = Guid.NewGuid()
        schedule.Cln_ID = clinicID
        schedule.InsertStfpID = staffID
        schedule.InsertDt = Date.Now
        schedule.ModifyStfpID = staffID
        schedule.ModifyDt = Date.Now
        schedule.MasterScheduleDt = New DateTimeOffset(day, TimeSpan.Zero)
        schedule.OpenTime = New DateTimeOffset(day.AddHours(8), TimeSpan.Zero)
        schedule.CloseTime = New DateTimeOffset(day.AddHours(17), TimeSpan.Zero)
        ds.MasterSchedule.AddMasterScheduleRow(schedule)

        Dim appointment = ds.Appointment.NewAppointmentRow()
        appointment.ID = Guid.NewGuid()
        appointment.Cln_ID = clinicID
        appointment.AppointmentTypeCd = "CERT"
        appointment.Subject = "Certification"
        appointment.OverBookAllowIn = False
        appointment.WalkInIn = False
        appointment.ExceedProcStandardIn = False
        appointment.InsertStfpID = staffID
        appointment.InsertDt = Date.Now
        appointment.ModifyStfpID = staffID
        appointment.ModifyDt = Date.Now
        appointment.StartTime = New DateTimeOffset(day.AddHours(9), TimeSpan.Zero)
        ' AddHours(9.5) gives a 30-minute slot, from 9:00 to 9:30 on the same day.
        appointment.EndTime = New DateTimeOffset(day.AddHours(9.5), TimeSpan.Zero)
        ds.Appointment.AddAppointmentRow(appointment)

        Dim participant = ds.AppointmentParticipant.NewAppointmentParticipantRow()
        participant.ID = Guid.NewGuid()
        ' APT_Id carries the appointment's ID, which ties this participant to the appointment row
        ' above.
        participant.APT_Id = appointment.ID
        ' Part_ID is a fresh GUID, so it matches no other row made here.
        participant.Part_ID = Guid.NewGuid()
        participant.AppointmentStatusCd = "SCHD"
        participant.InsertStfpID = staffID
        participant.InsertDt = Date.Now
        ds.AppointmentParticipant.AddAppointmentParticipantRow(participant)
        ' One save, after all three rows are in ds, so the appointment and the participant that
        ' refers to it are saved together.
        ds.SaveSchedulerDataSet()

        ' A new, empty data set is filled, so what is printed comes from the load and not from the
        ' rows still held in ds.
        Dim loaded As New SchedulerDataSet()
        ' The range runs from today's midnight to the next midnight, one day.
        loaded.FillSchedulerDataByClinicIdAndDateRange(clinicID, day, day.AddDays(1))
        For Each row In loaded.MasterSchedule
            ' The t format prints only the short time of each value, in the current culture.
            Console.WriteLine("Master schedule {0}: open {1:t} to {2:t}", row.MasterScheduleDt.Date.ToShortDateString(), row.OpenTime, row.CloseTime)
        Next
        For Each row In loaded.Appointment
            Console.WriteLine("Appointment {0} {1:t}-{2:t} {3}", row.AppointmentTypeCd, row.StartTime, row.EndTime, row.Subject)
            ' Only the participants linked to this appointment row are listed under it.
            For Each person In row.GetAppointmentParticipantRows()
                Console.WriteLine("  Participant {0} ({1})", person.Part_ID, person.AppointmentStatusCd)
            Next
        Next
    End Sub
End Module
