Namespace App

    ''' <summary>
    ''' The main window: the AstraDB data set in a grid, read from the file named on the command
    ''' line and written back to it on closing.
    ''' </summary>
    Friend Class MainForm
        Inherits System.Windows.Forms.Form

        Private ReadOnly m_Data As New Astra2008.AstraDB
        Private m_FileName As String

        Public Sub New()
            Dim grid As New System.Windows.Forms.DataGrid
            grid.Dock = System.Windows.Forms.DockStyle.Fill
            grid.DataSource = m_Data
            Me.Controls.Add(grid)
            If Launcher.ApplicationLauncher.Application.CommandLineArgs.Count > 0 Then
                m_FileName = Launcher.ApplicationLauncher.Application.CommandLineArgs(0)
            End If
        End Sub

        Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
            If m_FileName IsNot Nothing AndAlso System.IO.File.Exists(m_FileName) Then
                m_Data.ReadXml(m_FileName)
            End If
            MyBase.OnLoad(e)
        End Sub

        Protected Overrides Sub OnFormClosing(ByVal e As System.Windows.Forms.FormClosingEventArgs)
            If m_FileName IsNot Nothing Then
                ' The cell and the row still being edited in the grid reach the data only once committed;
                ' a row that breaks a rule of the data set stays out, and the rest is written.
                Dim grid As System.Windows.Forms.DataGrid = CType(Me.Controls(0), System.Windows.Forms.DataGrid)
                Dim rows As System.Windows.Forms.BindingManagerBase = Me.BindingContext(grid.DataSource, grid.DataMember)
                grid.Select(grid.CurrentRowIndex)
                Try
                    rows.EndCurrentEdit()
                Catch ex As System.Data.DataException
                    rows.CancelCurrentEdit()
                End Try
                m_Data.WriteXml(m_FileName)
            End If
            MyBase.OnFormClosing(e)
        End Sub

    End Class

End Namespace
