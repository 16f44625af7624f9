' On load, seeds the random generator, reads a table schema from a fixed path into ds and sets up
' ProgressBar1, showing any exception's full text in a message box.
Imports System
Imports System.IO
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Randomize()
            ' If the schema is missing, loading stops here and leaves ds and the progress bar
            ' unset.
            If File.Exists("C:\program files\EVRORO\SylaVia\rstables.xsd") = False Then
                MessageBox.Show("Data Service files not found")
                Exit Sub
            End If

            ds.ReadXmlSchema("C:\program files\EVRORO\SylaVia\rstables.xsd")
            ProgressBar1.Maximum = 28
            ProgressBar1.Step = 1
        Catch ex As Exception
            MessageBox.Show(ex.ToString)
        End Try
    End Sub


End Class
