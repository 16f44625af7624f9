Imports System.Data.SqlServerCe
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Locations()


        Dim r As DataRow

        ProgressBar1.PerformStep()
        Dim l As NorsaTixDataSet.LocationsRow
        Dim ll As NorsaTixDataSet.LocationsRow
        Dim count As Integer
        Dim existing As New ArrayList
        ' ProgressBar1 has already stepped, so the bar advances even when there is nothing to
        ' import. In that case no count is added to ListBox1.
        If ds.Tables("Locations").Rows.Count = 0 Then
            Return

        End If

        LocationsTableAdapter1.Connection = dbConnect

        '''''''''''''
        'get existing
        '''''''''''''
        LocationsTableAdapter1.Fill(NorsaTixDataSet.Locations)
        For Each ll In NorsaTixDataSet.Locations
            existing.Add(ll.Location)
        Next
        ' After the existing names are collected, the table is emptied. The update loop and the
        ' count below then cover only the rows added here.
        NorsaTixDataSet.Locations.Clear()
        ''''''''''''''''''''''''
        ' now get every one into
        ' one table and add it to the 
        ' list if it isn't already there
        ''''''''''''''''''''''''''''''''''

        count = 0
        For Each r In ds.Tables("Locations").Rows
            ' A failure on one source row is reported in a message box, and the loop moves on to
            ' the next row.
            Try
                ' The source value is truncated to 50 characters before it is compared with the
                ' stored names.
                If Not existing.Contains(StringLimit(r(0).ToString, 50)) Then
                    l = DirectCast(NorsaTixDataSet.Locations.NewRow, NorsaTixDataSet.LocationsRow)
                    l(0) = GetStringKey()
                    l.Location = StringLimit(r(0).ToString, 50)
                    NorsaTixDataSet.Locations.AddLocationsRow(l)
                    existing.Add(l.Location)
                End If
            Catch ex As Exception
                MessageBox.Show(ex.ToString)
            End Try
        Next

        '''''''''''''''''
        ' update database
        '''''''''''''''''

        For Each l In NorsaTixDataSet.Locations.Rows
            Try
                LocationsTableAdapter1.Update(l)
            Catch ex As Exception
                MessageBox.Show("Locations " + l(0) + "  " + ex.ToString)
            End Try

        Next


        ' This counts only the locations added in this run, not the ones already in the database.
        ListBox1.Items.Add(NorsaTixDataSet.Locations.Rows.Count.ToString & " Locations")

    End Sub
    Private Sub LogItems()
        ProgressBar1.PerformStep()

        LogItemsTableAdapter1.Connection = dbConnect
        LogDataIndexTableAdapter.Connection = dbConnect
        LogDataTableAdapter1.Connection = dbConnect

        ' there are approx 1300 LogItems
        ' 150,000 data rows - average of 115 lines per LogItem (!!!)
        'at least 3000 characters each
        Dim r As DataRow
        Dim l As NorsaTixDataSet.LogItemsRow

        Dim ll As NorsaTixDataSet.LogDataRow
        Dim lli As NorsaTixDataSet.LogDataIndexRow
        Dim pointer As Integer = 0
        Dim countLogData As Integer = 0
        Dim iCount As Integer = 0
        Dim x As Integer

        For Each r In ds.Tables("LogItems2").Rows
            ' A failed row is reported in a message box and skipped. Any LogData blocks already
            ' added for it remain in their tables.
            Try

                l = NorsaTixDataSet.LogItems.NewLogItemsRow
                ' ClearNulls runs before the assignments below, so those values take precedence
                ' over anything it sets on the row.
                ClearNulls(l, r)
                l(0) = GetStringKey()
                l.ItemId = StringLimit(r("Id").ToString, 30)
                ' A missing Type is stored as 0. A missing Date or Icon is left unset.
                If Not r.IsNull("Type") Then l.Type = CInt(r("Type")) Else l.Type = 0
                If Not r.IsNull("Date") Then l.LogDate = CDate(r("Date"))
                l.Subject = StringLimit(r("Subject").ToString, 200)
                l.ShortUser = r("ShortUser").ToString
                If Not r.IsNull("Icon") Then l.Icon = CInt(r("Icon"))

                ' the data for log items is stored in 2 tables - LogData and LogDataIndex
                ' Only the LogItems that HasLogData are in the LogDataIndex table
                ' the LogData may be just a section of the whole text

                l.HasLogData = False
                ' Empty or null text leaves HasLogData False and adds no LogData or LogDataIndex
                ' rows.
                If Not r("Text").ToString = "" Then
                    pointer = 0 ' Start text at first character
                    countLogData = 0 ' used as sequence of LogData - for each LogItem
                    x = r("Text").ToString.Length
                    ' Text is cut into 3000-character blocks numbered from 0. For example, 7,500
                    ' characters give blocks 0–2999 (seq 0), 3000–5999 (seq 1), and a
                    ' 1,500-character remainder (seq 2). 6,000 characters give exactly two blocks
                    ' and no remainder block.
                    While pointer + 3000 <= x
                        ' The item key in l(0) is assigned above, before any block is added, so
                        ' each index row can point at it even though the item row is only added to
                        ' LogItems later.
                        AddLogData(r("Text").ToString.Substring(pointer, 3000), l(0), countLogData)
                        pointer = pointer + 3000
                        countLogData = countLogData + 1
                    End While
                    'Store remainder of text - will be less than 3000 characters 
                    'get remainder
                    If x - pointer > 0 Then _
                        AddLogData(r("Text").ToString.Substring(pointer, x - pointer), l(0), countLogData)

                    l.HasLogData = True

                End If

                l.EndEdit()
                NorsaTixDataSet.LogItems.AddLogItemsRow(l)

            Catch ex As Exception
                MessageBox.Show(ex.ToString)
            End Try

        Next

        '''''''''''''''''
        ' update database
        '''''''''''''''''
        If logsAsTables Then

            '' update each table separately

            Try
                LogItemsTableAdapter1.Update(NorsaTixDataSet.LogItems)
            Catch ex As Exception
                MessageBox.Show("LogItems table error " & ex.ToString)
            End Try
            Try
                ' LogData and LogDataIndex are written after LogItems, and the index is written
                ' last because it holds the keys of both.
                LogDataTableAdapter1.Update(NorsaTixDataSet.LogData)
            Catch ex As Exception
                MessageBox.Show("LogData table error " & ex.ToString)
            End Try

            Try
                LogDataIndexTableAdapter.Update(NorsaTixDataSet.LogDataIndex)
            Catch ex As Exception
                MessageBox.Show("LogDataIndex table error " & ex.ToString)
            End Try

        Else

            ' update each row seperately 
            ' if the table is as .dat file

            For Each l In NorsaTixDataSet.LogItems.Rows
                Try
                    LogItemsTableAdapter1.Update(l)
                Catch ex As Exception
                    MessageBox.Show("LogItems " + l(0) + "  " + ex.ToString)
                End Try

            Next


            For Each ll In NorsaTixDataSet.LogData.Rows
                Try
                    LogDataTableAdapter1.Update(ll)
                Catch ex As Exception
                    MessageBox.Show("LogData " + ll(0) + "  " + ex.ToString)
                End Try

            Next

            For Each lli In NorsaTixDataSet.LogDataIndex.Rows
                Try
                    LogDataIndexTableAdapter.Update(lli)
                Catch ex As Exception
                    MessageBox.Show("LogDataIndex " + lli(0) + "  " + ex.ToString)
                End Try

            Next



        End If

        ListBox1.Items.Add(NorsaTixDataSet.LogItems.Rows.Count.ToString & " Log Items")
        ListBox1.Items.Add(NorsaTixDataSet.LogData.Rows.Count.ToString & " LogData Items")
        ListBox1.Items.Add(NorsaTixDataSet.LogDataIndex.Rows.Count.ToString & " LogDataIndex Items")

    End Sub

    ''' <summary>
    ''' Add log Data to Data tables
    ''' LogData stores the actual log text in blocks - no significance is associated with the block size since it
    ''' is only really necessary when the data is to be split for storage and synchronization.
    ''' The general limit is 3000 characters per row.
    ''' The LogDataIndex simply records the links between the Log Item and its various LogData items. The data must be read in index order. A LogItem which
    ''' contains no text has no LogData entries - this is differentiated from a LogItem whose text hasn't been extracted
    ''' because the HasLogData field (in the LogItems item) has not been set - it is initialised to false, but only set to true when the items Log text is
    ''' added.
    ''' </summary>
    ''' <param name="text">The actual data to be added</param>
    ''' <param name="logitemId">The Log item data being added</param>
    ''' <param name="seq">sequence in which the logdata is to be added for that item</param>
    Private Sub AddLogData(ByRef text As String, ByVal logitemId As String, ByVal seq As Integer)
        Dim k As NorsaTixDataSet.LogDataRow
        Dim n As NorsaTixDataSet.LogDataIndexRow

        ''''''''''''''''''''
        'add logData
        ''''''''''''''''''''''

        k = DirectCast(NorsaTixDataSet.LogData.NewRow, NorsaTixDataSet.LogDataRow)
        k(0) = GetStringKey()
        k.Text = text
        k.SeqNo = seq
        k.EndEdit()
        NorsaTixDataSet.LogData.AddLogDataRow(k)


        'add logDataIndex

        n = DirectCast(NorsaTixDataSet.LogDataIndex.NewRow, NorsaTixDataSet.LogDataIndexRow)
        n.LogDataIndexId = GetStringKey()
        n.LogItemId = logitemId
        ' k(0) must already hold the generated key here, because the index row copies it as the
        ' link to this block.
        n.LogDataId = k(0)
        n.EndEdit()
        NorsaTixDataSet.LogDataIndex.AddLogDataIndexRow(n)

    End Sub
    Private Sub LogNotes()

        Dim r As DataRow

        ProgressBar1.PerformStep()

        LogNotes2TableAdapter1.Connection = dbConnect
        Dim l As NorsaTixDataSet.LogNotes2Row
        Dim count As Integer
        count = 0
        For Each r In ds.Tables("LogNotes2").Rows
            Try
                l = DirectCast(NorsaTixDataSet.LogNotes2.NewRow, NorsaTixDataSet.LogNotes2Row)
                ' Notes keep the source key rather than a new one from GetStringKey.
                l(0) = r(0)
                l.Note = StringLimit(r("Note").ToString, 1000)
                l.NoteType = r("NoteType")

                l.EndEdit()
                NorsaTixDataSet.LogNotes2.AddLogNotes2Row(l)
            Catch ex As Exception
                MessageBox.Show(ex.ToString)
            End Try
        Next

        Try
            LogNotes2TableAdapter1.Update(NorsaTixDataSet.LogNotes2)
        Catch ex As Exception
            MessageBox.Show("LogNotes table error " & ex.ToString)
        End Try


        ListBox1.Items.Add(NorsaTixDataSet.LogNotes2.Rows.Count.ToString & " Log Notes")
    End Sub
    Private Sub OperativesTime()

        Dim r As DataRow

        ProgressBar1.PerformStep()

        OperativesTimeTableAdapter1.Connection = dbConnect
        Dim l As NorsaTixDataSet.OperativesTimeRow


        Dim count As Integer
        count = 0
        For Each r In ds.Tables("OperativesTime").Rows
            Try

                l = DirectCast(NorsaTixDataSet.OperativesTime.NewRow, NorsaTixDataSet.OperativesTimeRow)
                ClearNulls(l, r)
                ' Timesheets keep the source key rather than a new one from GetStringKey.
                l(0) = r(0)
                l.ContractId = StringLimit(r("ContractId").ToString, 30)
                l.OperativeId = StringLimit(r("OperativeId").ToString, 30)
                l.JobTitle = StringLimit(r("JobTitle").ToString, 250)
                If Not r.IsNull("WeekEnding") Then l.WeekEnding = CDate(r("WeekEnding"))
                l.Notes = StringLimit(r("Notes").ToString, 1000)
                ' Null day flags and amounts are not assigned, so those columns keep whatever
                ' value the new row already had.
                If Not r.IsNull("Mon") Then l.Mon = CBool(r("Mon"))
                If Not r.IsNull("Tue") Then l.Tue = CBool(r("Tue"))
                If Not r.IsNull("Wed") Then l.Wed = CBool(r("Wed"))
                If Not r.IsNull("Thu") Then l.Thu = CBool(r("Thu"))
                If Not r.IsNull("Fri") Then l.Fri = CBool(r("Fri"))
                If Not r.IsNull("Sat") Then l.Sat = CBool(r("Sat"))
                If Not r.IsNull("Sun") Then l.Sun = CBool(r("Sun"))

                l.PayrollNo = StringLimit(r("PayrollNo").ToString, 25)
                l.PAYE = StringLimit(r("PAYE").ToString, 25)
                l.MobileTel = StringLimit(r("MobileTel").ToString, 25)
                If Not r.IsNull("BasicPay") Then l.BasicPay = CDec(r("BasicPay"))
                If Not r.IsNull("BasicCharge") Then l.BasicCharge = CDec(r("BasicCharge"))
                If Not r.IsNull("BasicHours") Then l.BasicHours = CDec(r("BasicHours"))
                If Not r.IsNull("OT1Pay") Then l.OT1Pay = CDec(r("OT1Pay"))
                If Not r.IsNull("OT1Charge") Then l.OT1Charge = CDec(r("OT1Charge"))
                If Not r.IsNull("OT1Hours") Then l.OT1Hours = CDec(r("OT1Hours"))
                If Not r.IsNull("OT2Pay") Then l.OT2Pay = CDec(r("OT2Pay"))
                If Not r.IsNull("OT2Charge") Then l.OT2Charge = CDec(r("OT2Charge"))
                If Not r.IsNull("OT2Hours") Then l.OT2Hours = CDec(r("OT2Hours"))
                If Not r.IsNull("OT3Pay") Then l.OT3Pay = CDec(r("OT3Pay"))
                If Not r.IsNull("OT3Charge") Then l.OT3Charge = CDec(r("OT3Charge"))
                If Not r.IsNull("OT3Hours") Then l.OT3Hours = CDec(r("OT3Hours"))
                l.TimeSheetNo = StringLimit(r("TimeSheetNo").ToString, 25)
                l.SiteName = StringLimit(r("SiteName").ToString, 25)
                l.PayRollNotes = StringLimit(r("PayRollNotes").ToString, 100)
                If Not r.IsNull("Lastupdate") Then l.Lastupdate = CDate(r("Lastupdate"))
                ' Every imported timesheet starts with no day premium, no hours-of-work text, and
                ' PaymentMade False.
                l.DayPremium = 0
                l.OperativeName = StringLimit(r("OperativeName").ToString, 30)
                l.HoursOfWork = ""
                l.PaymentMade = False
                NorsaTixDataSet.OperativesTime.AddOperativesTimeRow(l)
            Catch ex As Exception
                MessageBox.Show(ex.ToString)
            End Try


        Next

        '''''''''''''''''
        ' update database
        '''''''''''''''''


        For Each l In NorsaTixDataSet.OperativesTime.Rows
            Try
                OperativesTimeTableAdapter1.Update(l)
            Catch ex As Exception
                MessageBox.Show("Operatives " + l(0) + "  " + ex.ToString)
            End Try

        Next




        ListBox1.Items.Add(NorsaTixDataSet.OperativesTime.Rows.Count.ToString & " Operatives")

    End Sub

    Private Sub Positions()

        Dim r As DataRow

        ProgressBar1.PerformStep()

        ' With no source positions, no job titles are written and no count is shown.
        If ds.Tables("Position").Rows.Count = 0 Then
            Exit Sub
        End If

        JobTitlesTableAdapter1.Connection = dbConnect
        Dim l As NorsaTixDataSet.JobTitlesRow

        Dim count As Integer
        count = 0
        For Each r In ds.Tables("Position").Rows
            Try

                l = DirectCast(NorsaTixDataSet.JobTitles.NewRow, NorsaTixDataSet.JobTitlesRow)
                l(0) = GetStringKey()
                l.JobTitle = StringLimit(r("Position"), 250)
                ' generalSector is set only by Sectors(), so Sectors must run first. If it has not
                ' run, or returned early on an empty source table, every job title gets a Nothing
                ' SectorId.
                l.SectorId = generalSector
                NorsaTixDataSet.JobTitles.Rows.Add(l)
            Catch ex As Exception
                MessageBox.Show(ex.ToString)
            End Try

        Next

        For Each l In NorsaTixDataSet.JobTitles.Rows
            Try
                JobTitlesTableAdapter1.Update(l)
            Catch ex As Exception
                MessageBox.Show("JobTitles " + l(0) + "  " + ex.ToString)
            End Try

        Next


        ListBox1.Items.Add(NorsaTixDataSet.JobTitles.Rows.Count.ToString & " Positions/Job Titles")


    End Sub

    Private Sub Sectors()

        Dim r As DataRow

        ProgressBar1.PerformStep()

        If ds.Tables("Sectors").Rows.Count = 0 AndAlso ds.Tables("KeySkills").Rows.Count = 0 AndAlso _
        ds.Tables("PrimarySkills").Rows.Count = 0 Then
            Exit Sub
        End If

        SectorsTableAdapter1.Connection = dbConnect
        Dim l As NorsaTixDataSet.SectorsRow

        Dim count As Integer
        count = 0
        For Each r In ds.Tables("Sectors").Rows
            Try

                l = DirectCast(NorsaTixDataSet.Sectors.NewRow, NorsaTixDataSet.SectorsRow)
                l(0) = GetStringKey()
                ' Truncation happens before the replace, and every "IT " is removed wherever it
                ' appears. For example, "IT Support" becomes "Support" and "Retail IT Services"
                ' becomes "Retail Services".
                l.Sector = StringLimit(r(0).ToString, 50).Replace("IT ", "")
                NorsaTixDataSet.Sectors.AddSectorsRow(l)
            Catch ex As Exception
                MessageBox.Show(ex.ToString)
            End Try

        Next

        ' The Common sector is added on every run that reaches this point, and it is counted in
        ' the Sectors total below.
        l = DirectCast(NorsaTixDataSet.Sectors.NewRow, NorsaTixDataSet.SectorsRow)
        l(0) = GetStringKey()
        l.Sector = "Common"
        ' This key is kept in generalSector so that Positions() can attach every imported job
        ' title to the Common sector.
        generalSector = l(0)
        NorsaTixDataSet.Sectors.AddSectorsRow(l)

        For Each l In NorsaTixDataSet.Sectors.Rows
            Try
                SectorsTableAdapter1.Update(l)
            Catch ex As Exception
                MessageBox.Show("Sectors " + l(0) + "  " + ex.ToString)
            End Try

        Next


        ListBox1.Items.Add(NorsaTixDataSet.Sectors.Rows.Count.ToString & " Sectors")
    End Sub



End Class
