Imports System.IO
Imports System.Data.SqlServerCe
Imports System.Security.Cryptography
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A plain untyped DataSet, separate from the typed DataSet1 and NorsaTixDataSet. Any table
    ''' added to it has no columns until code defines them.
    ''' </summary>
    Dim ds As New DataSet
    ''' <summary>
    ''' Friend so other code in this assembly can read it. Both arrays hold 8 bytes, so any cipher
    ''' given them must accept a 64-bit key and IV.
    ''' </summary>
    Friend Key() As Byte = {23, 61, 107, 149, 191, 47, 211, 89}
    Friend IV() As Byte = {0, 0, 0, 0, 0, 0, 0, 0}
    ''' <summary>
    ''' Opens the database file inside dataFolder. Windows paths ignore case, so this
    ''' "RecruitStudio" and dataFolder's "recruitstudio" name the same folder.
    ''' </summary>
    Private connect As String = "Data Source = C:\RecruitStudio\NorsaTix.sdf; Password = YOUR_PASSWORD"
    ''' <summary>
    ''' Declared without New, so it stays Nothing until assigned, and any member call before then
    ''' throws a NullReferenceException.
    ''' </summary>
    Private conn As SqlCeConnection
    ''' <summary>
    ''' Untyped list, so items come back as Object and must be cast.
    ''' </summary>
    Private tables As New ArrayList
    ''' <summary>
    ''' Unlike dataDrive, this has no trailing backslash, so file names must be joined with a
    ''' separator. For example, Path.Combine(dataFolder, "x.sdf") yields "C:\recruitstudio\x.sdf".
    ''' TextBox1's default data file also lies in this folder.
    ''' </summary>
    Private dataFolder As String = "C:\recruitstudio"
    ''' <summary>
    ''' Created with no connection string. A SqlCeConnection cannot be opened until ConnectionString
    ''' is set.
    ''' </summary>
    Private dbConnect As New SqlCeConnection
    ''' <summary>
    ''' Starts as Nothing. VB's = operator treats Nothing as equal to "", but calling a String
    ''' method on it before it is assigned throws.
    ''' </summary>
    Private generalSector As String
    ''' <summary>
    ''' Like conn, this stays Nothing until code creates an adapter for it.
    ''' </summary>
    Private notesTableAdapter As SqlCeDataAdapter
    ''' <summary>
    ''' Keeps its trailing backslash, so appending a folder name such as "recruitstudio" gives a
    ''' full path without adding a separator.
    ''' </summary>
    Private dataDrive As String = "C:\"
    ''' <summary>
    ''' Starts True, which matches the first context menu choice, Output Logs as Tables, rather than
    ''' Output Logs as Rows.
    ''' </summary>
    Private logsAsTables As Boolean = True
    ''' <summary>
    ''' Add throws on a duplicate key. Reading a missing key returns Nothing rather than throwing.
    ''' </summary>
    Private usersList As New Hashtable

    ''' <summary>
    ''' Field initializers such as Key, connect and dbConnect have already run when
    ''' InitializeComponent is called. Every control field is Nothing until InitializeComponent
    ''' returns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit Dispose, and only when the designer
            ' created a container.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In the Finally block so the base form is disposed even if the component container
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.DataSet1 = New SylaVia.DataSet1
        Me.AddressesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AddressesTableAdapter1 = New SylaVia.NorsaTixDataSetTableAdapters.AddressesTableAdapter
        Me.NorsaTixDataSet = New NorsaTixDataSet
        Me.AttachmentsTableAdapter1 = New SylaVia.NorsaTixDataSetTableAdapters.AttachmentsTableAdapter
        Me.BankDetailsTableAdapter1 = New SylaVia.NorsaTixDataSetTableAdapters.BankDetailsTableAdapter
        Me.CandidateRefsTableAdapter1 = New SylaVia.NorsaTixDataSetTableAdapters.CandidateRefsTableAdapter
        Me.CandidatesTableAdapter1 = New SylaVia.NorsaTixDataSetTableAdapters.CandidatesTableAdapter
        Me.CandidatesList2TableAdapter1 = New SylaVia.NorsaTixDataSetTableAdapters.CandidatesList2TableAdapter
        Me.CompaniesTableAdapter1 = New SylaVia.NorsaTixDataSetTableAdapters.CompaniesTableAdapter
        Me.ContactsTableAdapter1 = New SylaVia.NorsaTixDataSetTableAdapters.ContactsTableAdapter
        Me.Contracts2TableAdapter1 = New SylaVia.NorsaTixDataSetTableAdapters.Contracts2TableAdapter
        Me.DesktopTableAdapter1 = New SylaVia.NorsaTixDataSetTableAdapters.DesktopTableAdapter
        Me.DiaryTableTableAdapter1 = New SylaVia.NorsaTixDataSetTableAdapters.DiaryTableTableAdapter
        Me.InterviewsTableAdapter1 = New SylaVia.NorsaTixDataSetTableAdapters.InterviewsTableAdapter
        Me.LocationsTableAdapter1 = New SylaVia.NorsaTixDataSetTableAdapters.LocationsTableAdapter
        Me.LogItemsTableAdapter1 = New SylaVia.NorsaTixDataSetTableAdapters.LogItemsTableAdapter
        Me.LogDataTableAdapter1 = New SylaVia.NorsaTixDataSetTableAdapters.LogDataTableAdapter
        Me.LogNotes2TableAdapter1 = New SylaVia.NorsaTixDataSetTableAdapters.LogNotes2TableAdapter
        Me.OperativesTimeTableAdapter1 = New SylaVia.NorsaTixDataSetTableAdapters.OperativesTimeTableAdapter
        Me.SectorsTableAdapter1 = New SylaVia.NorsaTixDataSetTableAdapters.SectorsTableAdapter
        Me.ServicesTableAdapter1 = New SylaVia.NorsaTixDataSetTableAdapters.ServicesTableAdapter
        Me.SettingsTableAdapter1 = New SylaVia.NorsaTixDataSetTableAdapters.SettingsTableAdapter
        Me.SmsTextsTableAdapter1 = New SylaVia.NorsaTixDataSetTableAdapters.SMSTextsTableAdapter
        Me.StatusTableAdapter1 = New SylaVia.NorsaTixDataSetTableAdapters.StatusTableAdapter
        Me.TypesTableAdapter1 = New SylaVia.NorsaTixDataSetTableAdapters.TypesTableAdapter
        Me.UsersTableAdapter1 = New SylaVia.NorsaTixDataSetTableAdapters.UsersTableAdapter
        Me.VacanciesTableAdapter1 = New SylaVia.NorsaTixDataSetTableAdapters.VacanciesTableAdapter
        Me.SkillsTableAdapter1 = New SylaVia.NorsaTixDataSetTableAdapters.SkillsTableAdapter
        Me.JobTitlesTableAdapter1 = New SylaVia.NorsaTixDataSetTableAdapters.JobTitlesTableAdapter
        Me.JobTitlesTableAdapter2 = New SylaVia.NorsaTixDataSetTableAdapters.JobTitlesTableAdapter
        Me.AddressesBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.OutputLogsAsTablesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OutputLogsAsRowsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LogDataIndexBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.CheckBox2 = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.LogDataIndexTableAdapter = New SylaVia.NorsaTixDataSetTableAdapters.LogDataIndexTableAdapter
        Me.SegmentsTableAdapter1 = New SylaVia.NorsaTixDataSetTableAdapters.SegmentsTableAdapter
        Me.Label2 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AddressesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NorsaTixDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AddressesBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.LogDataIndexBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(112, 176)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(281, 23)
        Me.ProgressBar1.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(47, 176)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(59, 23)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "Start"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(56, 566)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "Close"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'DataSet1
        '
        Me.DataSet1.DataSetName = "DataSet1"
        Me.DataSet1.EnforceConstraints = False
        Me.DataSet1.Locale = New System.Globalization.CultureInfo("en-GB")
        Me.DataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AddressesBindingSource
        '
        Me.AddressesBindingSource.DataMember = "Addresses"
        Me.AddressesBindingSource.DataSource = Me.DataSet1
        '
        'AddressesTableAdapter1
        '
        Me.AddressesTableAdapter1.ClearBeforeFill = True
        '
        'NorsaTixDataSet
        '
        Me.NorsaTixDataSet.DataSetName = "NorsaTixDataSet"
        Me.NorsaTixDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AttachmentsTableAdapter1
        '
        Me.AttachmentsTableAdapter1.ClearBeforeFill = True
        '
        'BankDetailsTableAdapter1
        '
        Me.BankDetailsTableAdapter1.ClearBeforeFill = True
        '
        'CandidateRefsTableAdapter1
        '
        Me.CandidateRefsTableAdapter1.ClearBeforeFill = True
        '
        'CandidatesTableAdapter1
        '
        Me.CandidatesTableAdapter1.ClearBeforeFill = True
        '
        'CandidatesList2TableAdapter1
        '
        Me.CandidatesList2TableAdapter1.ClearBeforeFill = True
        '
        'CompaniesTableAdapter1
        '
        Me.CompaniesTableAdapter1.ClearBeforeFill = True
        '
        'ContactsTableAdapter1
        '
        Me.ContactsTableAdapter1.ClearBeforeFill = True
        '
        'Contracts2TableAdapter1
        '
        Me.Contracts2TableAdapter1.ClearBeforeFill = True
        '
        'DesktopTableAdapter1
        '
        Me.DesktopTableAdapter1.ClearBeforeFill = True
        '
        'DiaryTableTableAdapter1
        '
        Me.DiaryTableTableAdapter1.ClearBeforeFill = True
        '
        'InterviewsTableAdapter1
        '
        Me.InterviewsTableAdapter1.ClearBeforeFill = True
        '
        'LocationsTableAdapter1
        '
        Me.LocationsTableAdapter1.ClearBeforeFill = True
        '
        'LogItemsTableAdapter1
        '
        Me.LogItemsTableAdapter1.ClearBeforeFill = True
        '
        'LogDataTableAdapter1
        '
        Me.LogDataTableAdapter1.ClearBeforeFill = True
        '
        'LogNotes2TableAdapter1
        '
        Me.LogNotes2TableAdapter1.ClearBeforeFill = True
        '
        'OperativesTimeTableAdapter1
        '
        Me.OperativesTimeTableAdapter1.ClearBeforeFill = True
        '
        'SectorsTableAdapter1
        '
        Me.SectorsTableAdapter1.ClearBeforeFill = True
        '
        'ServicesTableAdapter1
        '
        Me.ServicesTableAdapter1.ClearBeforeFill = True
        '
        'SettingsTableAdapter1
        '
        Me.SettingsTableAdapter1.ClearBeforeFill = True
        '
        'SmsTextsTableAdapter1
        '
        Me.SmsTextsTableAdapter1.ClearBeforeFill = True
        '
        'StatusTableAdapter1
        '
        Me.StatusTableAdapter1.ClearBeforeFill = True
        '
        'TypesTableAdapter1
        '
        Me.TypesTableAdapter1.ClearBeforeFill = True
        '
        'UsersTableAdapter1
        '
        Me.UsersTableAdapter1.ClearBeforeFill = True
        '
        'VacanciesTableAdapter1
        '
        Me.VacanciesTableAdapter1.ClearBeforeFill = True
        '
        'SkillsTableAdapter1
        '
        Me.SkillsTableAdapter1.ClearBeforeFill = True
        '
        'JobTitlesTableAdapter1
        '
        Me.JobTitlesTableAdapter1.ClearBeforeFill = True
        '
        'JobTitlesTableAdapter2
        '
        Me.JobTitlesTableAdapter2.ClearBeforeFill = True
        '
        'AddressesBindingSource1
        '
        Me.AddressesBindingSource1.DataMember = "Addresses"
        Me.AddressesBindingSource1.DataSource = Me.NorsaTixDataSet
        '
        'ListBox1
        '
        Me.ListBox1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(47, 205)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(346, 342)
        Me.ListBox1.TabIndex = 5
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OutputLogsAsTablesToolStripMenuItem, Me.OutputLogsAsRowsToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(193, 48)
        '
        'OutputLogsAsTablesToolStripMenuItem
        '
        Me.OutputLogsAsTablesToolStripMenuItem.Name = "OutputLogsAsTablesToolStripMenuItem"
        Me.OutputLogsAsTablesToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.OutputLogsAsTablesToolStripMenuItem.Text = "Output Logs as Tables"
        '
        'OutputLogsAsRowsToolStripMenuItem
        '
        Me.OutputLogsAsRowsToolStripMenuItem.Name = "OutputLogsAsRowsToolStripMenuItem"
        Me.OutputLogsAsRowsToolStripMenuItem.Size = New System.Drawing.Size(192, 22)
        Me.OutputLogsAsRowsToolStripMenuItem.Text = "Output Logs as Rows"
        '
        'LogDataIndexBindingSource
        '
        Me.LogDataIndexBindingSource.DataMember = "LogDataIndex"
        Me.LogDataIndexBindingSource.DataSource = Me.NorsaTixDataSet
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(47, 5)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(346, 77)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Data Conversion"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(334, 56)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "This wizard converts your existing Recruit Studio data ready for Recruit Studio 2" & _
            "007.  It may take several minutes." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(47, 98)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(112, 17)
        Me.CheckBox1.TabIndex = 7
        Me.CheckBox1.Text = "Convert Database"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Checked = True
        Me.CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox2.Location = New System.Drawing.Point(221, 98)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(107, 17)
        Me.CheckBox2.TabIndex = 8
        Me.CheckBox2.Text = "Move CV Folders"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(113, 128)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(101, 13)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "Data File to Convert"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(112, 144)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(281, 20)
        Me.TextBox1.TabIndex = 13
        Me.TextBox1.Text = "C:\Recruitstudio\RSXMLDES.dat"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(47, 142)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(59, 23)
        Me.Button3.TabIndex = 14
        Me.Button3.Text = "Browse"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'LogDataIndexTableAdapter
        '
        Me.LogDataIndexTableAdapter.ClearBeforeFill = True
        '
        'SegmentsTableAdapter1
        '
        Me.SegmentsTableAdapter1.ClearBeforeFill = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(362, 550)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(34, 13)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "8.170"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(318, 566)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 16
        Me.Button4.Text = "Enter SQL"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(437, 601)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ProgressBar1)
        Me.Controls.Add(Me.Button1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Recruit Studio Database Conversion"
        CType(Me.DataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AddressesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NorsaTixDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AddressesBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.LogDataIndexBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    ''' <summary>
    ''' The designer sets no Minimum or Maximum, so the range stays at the default 0 to 100.
    ''' </summary>
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Button1 As System.Windows.Forms.Button
    ''' <summary>
    ''' Labelled Close and placed at the bottom left. Button1 (Start) and Button3 (Browse) sit
    ''' beside the progress bar and the file path box.
    ''' </summary>
    Friend WithEvents Button2 As System.Windows.Forms.Button
    ''' <summary>
    ''' Its FileName starts as the literal "OpenFileDialog1", which the dialog shows in its name box
    ''' unless code sets it first.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' Every table adapter here has ClearBeforeFill set to True, so each Fill empties its target
    ''' table first and filling twice does not duplicate rows.
    ''' </summary>
    Friend WithEvents AddressesTableAdapter1 As SylaVia.NorsaTixDataSetTableAdapters.AddressesTableAdapter
    ''' <summary>
    ''' Unlike DataSet1, this dataset keeps EnforceConstraints at its default of True, so rows that
    ''' break its keys or relations are rejected.
    ''' </summary>
    Friend WithEvents NorsaTixDataSet As SylaVia.NorsaTixDataSet
    Friend WithEvents AttachmentsTableAdapter1 As SylaVia.NorsaTixDataSetTableAdapters.AttachmentsTableAdapter
    Friend WithEvents BankDetailsTableAdapter1 As SylaVia.NorsaTixDataSetTableAdapters.BankDetailsTableAdapter
    Friend WithEvents CandidateRefsTableAdapter1 As SylaVia.NorsaTixDataSetTableAdapters.CandidateRefsTableAdapter
    Friend WithEvents CandidatesTableAdapter1 As SylaVia.NorsaTixDataSetTableAdapters.CandidatesTableAdapter
    Friend WithEvents CandidatesList2TableAdapter1 As SylaVia.NorsaTixDataSetTableAdapters.CandidatesList2TableAdapter
    Friend WithEvents CompaniesTableAdapter1 As SylaVia.NorsaTixDataSetTableAdapters.CompaniesTableAdapter
    Friend WithEvents ContactsTableAdapter1 As SylaVia.NorsaTixDataSetTableAdapters.ContactsTableAdapter
    Friend WithEvents Contracts2TableAdapter1 As SylaVia.NorsaTixDataSetTableAdapters.Contracts2TableAdapter
    Friend WithEvents DesktopTableAdapter1 As SylaVia.NorsaTixDataSetTableAdapters.DesktopTableAdapter
    Friend WithEvents DiaryTableTableAdapter1 As SylaVia.NorsaTixDataSetTableAdapters.DiaryTableTableAdapter
    Friend WithEvents InterviewsTableAdapter1 As SylaVia.NorsaTixDataSetTableAdapters.InterviewsTableAdapter
    Friend WithEvents LocationsTableAdapter1 As SylaVia.NorsaTixDataSetTableAdapters.LocationsTableAdapter
    Friend WithEvents LogItemsTableAdapter1 As SylaVia.NorsaTixDataSetTableAdapters.LogItemsTableAdapter
    Friend WithEvents LogDataTableAdapter1 As SylaVia.NorsaTixDataSetTableAdapters.LogDataTableAdapter
    Friend WithEvents LogNotes2TableAdapter1 As SylaVia.NorsaTixDataSetTableAdapters.LogNotes2TableAdapter
    Friend WithEvents OperativesTimeTableAdapter1 As SylaVia.NorsaTixDataSetTableAdapters.OperativesTimeTableAdapter
    Friend WithEvents SectorsTableAdapter1 As SylaVia.NorsaTixDataSetTableAdapters.SectorsTableAdapter
    Friend WithEvents ServicesTableAdapter1 As SylaVia.NorsaTixDataSetTableAdapters.ServicesTableAdapter
    Friend WithEvents SettingsTableAdapter1 As SylaVia.NorsaTixDataSetTableAdapters.SettingsTableAdapter
    Friend WithEvents SmsTextsTableAdapter1 As SylaVia.NorsaTixDataSetTableAdapters.SMSTextsTableAdapter
    Friend WithEvents StatusTableAdapter1 As SylaVia.NorsaTixDataSetTableAdapters.StatusTableAdapter
    Friend WithEvents TypesTableAdapter1 As SylaVia.NorsaTixDataSetTableAdapters.TypesTableAdapter
    Friend WithEvents UsersTableAdapter1 As SylaVia.NorsaTixDataSetTableAdapters.UsersTableAdapter
    Friend WithEvents VacanciesTableAdapter1 As SylaVia.NorsaTixDataSetTableAdapters.VacanciesTableAdapter
    Friend WithEvents SkillsTableAdapter1 As SylaVia.NorsaTixDataSetTableAdapters.SkillsTableAdapter
    Friend WithEvents JobTitlesTableAdapter1 As SylaVia.NorsaTixDataSetTableAdapters.JobTitlesTableAdapter
    ''' <summary>
    ''' A second adapter of the same type as JobTitlesTableAdapter1, with its own commands and
    ''' connection.
    ''' </summary>
    Friend WithEvents JobTitlesTableAdapter2 As SylaVia.NorsaTixDataSetTableAdapters.JobTitlesTableAdapter
    ''' <summary>
    ''' Bound to the Addresses table of DataSet1, while AddressesBindingSource1 binds the table of
    ''' the same name in NorsaTixDataSet. The two are independent, so moving the position of one
    ''' does not move the other.
    ''' </summary>
    Friend WithEvents AddressesBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The designer turns EnforceConstraints off on this dataset, so loaded rows are not checked
    ''' against keys or relations. Its en-GB locale governs string comparison and formatting.
    ''' </summary>
    Friend WithEvents DataSet1 As SylaVia.DataSet1
    Friend WithEvents AddressesBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' Starts checked, as does CheckBox2, so both Convert Database and Move CV Folders are selected
    ''' by default.
    ''' </summary>
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    ''' <summary>
    ''' Pre-filled with a path under C:\Recruitstudio and placed next to the Browse button.
    ''' </summary>
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    ''' <summary>
    ''' Binds the LogDataIndex table of NorsaTixDataSet. Its matching adapter,
    ''' LogDataIndexTableAdapter, is the only adapter named without a numeric suffix.
    ''' </summary>
    Friend WithEvents LogDataIndexBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LogDataIndexTableAdapter As SylaVia.NorsaTixDataSetTableAdapters.LogDataIndexTableAdapter
    ''' <summary>
    ''' Attached to ListBox1 and opened by right-clicking the progress list.
    ''' </summary>
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' These two items are the only entries in ContextMenuStrip1, with the Tables option listed
    ''' first.
    ''' </summary>
    Friend WithEvents OutputLogsAsTablesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OutputLogsAsRowsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SegmentsTableAdapter1 As SylaVia.NorsaTixDataSetTableAdapters.SegmentsTableAdapter
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' The designer sets this button to Visible = False, so users never see it.
    ''' </summary>
    Friend WithEvents Button4 As System.Windows.Forms.Button

End Class
