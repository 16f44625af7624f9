' The window's jobs other than the conversion itself.
Public Class FormTests

    <Fact>
    Public Sub StartLoadsTheOldDataSchemaOrSaysItIsMissing()
        Using install As New Install
            ' With the old data schema present, Show leaves the progress bar's maximum at 28.
            Assert.Equal(28, install.Show().ProgressBar1.Maximum)
            Assert.Equal("Recruit Studio Database Conversion", install.Form.Text)
        End Using
        Using install As New Install(withSchema:=False), dialogs As New Dialogs
            Assert.NotEqual(28, install.Show().ProgressBar1.Maximum)
            ' The missing schema is reported by exactly one message box, which Dialogs answers and
            ' records.
            Assert.Equal({"Data Service files not found"}, dialogs.Messages)
        End Using
    End Sub

    <Fact>
    Public Sub BrowsePutsTheChosenFileInTheTextBoxAndCancelChangesNothing()
        Using install As New Install
            Dim form = install.Show()
            Dim chosen As String = Path.Combine(install.Folder, "old.dat")
            File.WriteAllText(chosen, "")
            ' Mono's dialog otherwise starts in a Desktop folder that this machine lacks.
            form.OpenFileDialog1.InitialDirectory = install.Folder
            ' Choosing types the path into the open dialog and presses its open button; Button3
            ' then copies FileName into TextBox1.
            Using New Dialogs(other:=Dialogs.Choosing(form.OpenFileDialog1, chosen))
                form.Button3.PerformClick()
            End Using
            Assert.Equal(chosen, form.TextBox1.Text)
            form.TextBox1.Text = "kept"
            ' Cancelling must leave the text box as it was, so the "kept" marker is checked
            ' afterwards.
            Using New Dialogs(other:=Dialogs.Choosing(form.OpenFileDialog1, Nothing))
                form.Button3.PerformClick()
            End Using
            Assert.Equal("kept", form.TextBox1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MoveCVFoldersMovesTheFoldersUnderRecruitstudioAndMakesTheTemplateFolders()
        Dim folders() As String = {"CVDatabase", "CVSummaries", "Vacancies", "CandidatesCVs"}
        Using install As New Install, dialogs As New Dialogs
            For Each f In folders
                ' The four folders are made at the drive root, where the move expects to find
                ' them.
                Directory.CreateDirectory("C:\" & f)
            Next
            install.Show().CheckBox1.Checked = False
            install.Form.Button1.PerformClick()
            Assert.Empty(dialogs.Messages)
            For Each f In folders
                Assert.False(Directory.Exists("C:\" & f))
                Assert.True(Directory.Exists("C:\Recruitstudio\" & f))
            Next
            For Each f In {"Emails", "Letters", "ControlForms", "Interviews", "CallCentre"}
                Assert.True(Directory.Exists("C:\Recruitstudio\Templates\" & f))
            Next
        End Using
    End Sub

    ' Log text is cut into blocks of 3000, an exact fit giving no empty block; each block is
    ' linked to its item through LogDataIndex.
    <Theory, InlineData(True), InlineData(False)>
    Public Sub LogsAsTablesAndAsRowsSaveTheSameLinkedBlocks(ByVal asRows As Boolean)
        Using install As New Install
            ' Item a (6000 characters) gives two full blocks, b (3001) gives 3000 and 1, and c
            ' (empty) gives an item with no block. That makes 3 LogItems rows and 4 LogData rows.
            install.AddRow("LogItems2", "Id", "a", "Text", New String("x"c, 6000))
            install.AddRow("LogItems2", "Id", "b", "Text", New String("x"c, 3001))
            install.AddRow("LogItems2", "Id", "c", "Text", "")
            install.Show()
            ' Rows is clicked first and Tables only for the other case, so the flag ends in the
            ' wanted state whatever it held before.
            install.Form.OutputLogsAsRowsToolStripMenuItem.PerformClick()
            If Not asRows Then install.Form.OutputLogsAsTablesToolStripMenuItem.PerformClick()
            ' logsAsTables is private, so it is read by reflection.
            Assert.Equal(Not asRows, GetType(SylaVia.Form1).GetField("logsAsTables", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(install.Form))
            Assert.Equal({"Database conversion complete"}, install.Convert())

            Dim blocks = Install.Query("SELECT i.ItemId, d.SeqNo, length(d.Text) AS Size FROM LogItems i JOIN LogDataIndex x ON x.LogItemId = i.LogItemId " &
                                       "JOIN LogData d ON d.LogDataId = x.LogDataId ORDER BY i.ItemId, d.SeqNo").Rows.Cast(Of DataRow).Select(Function(r) $"{r(0)}{r(1)}:{r(2)}")
            ' Each entry is the item, its sequence number and the block length, ordered by item
            ' and then sequence.
            Assert.Equal({"a0:3000", "a1:3000", "b0:3000", "b1:1"}, blocks)
            Assert.Equal(3, Install.Query("SELECT * FROM LogItems").Rows.Count)
            Assert.Equal(4, Install.Query("SELECT * FROM LogData").Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub EnterSqlRunsTheStatementOnTheConvertedDatabaseAndAnEmptyOneNothing()
        Using install As New Install
            install.AddRow("Users", "UserName", "ann")
            install.Convert()
            ' This raises Click by invoking the protected Control.OnClick directly rather than
            ' through PerformClick.
            Dim raise = Sub() GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(install.Form.Button4, {EventArgs.Empty})
            Using dialogs As New Dialogs(other:=Dialogs.Typing("UPDATE Users SET Email = 'ann@x'"))
                raise()
                ' The one converted user matches, so exactly one row is reported changed.
                Assert.Equal({"1 rows affected"}, dialogs.Messages)
            End Using
            Assert.Equal("ann@x", Install.Query("SELECT Email FROM Users").Rows(0)(0))
            ' An empty answer makes Button4 return before any connection is opened, so no message
            ' box appears.
            Using dialogs As New Dialogs(other:=Dialogs.Typing(""))
                raise()
                Assert.Empty(dialogs.Messages)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub CloseClosesTheDatabaseAndTheWindow()
        Using install As New Install
            install.Convert()
            Dim connection = CType(GetType(SylaVia.Form1).GetField("dbConnect", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(install.Form), Data.Common.DbConnection)
            ' After Convert the form's shared connection is already closed, and Close must keep it
            ' so while disposing the form.
            Assert.Equal(ConnectionState.Closed, connection.State)
            install.Form.Button2.PerformClick()
            Assert.Equal(ConnectionState.Closed, connection.State)
            Assert.True(install.Form.IsDisposed)
        End Using
    End Sub
End Class
