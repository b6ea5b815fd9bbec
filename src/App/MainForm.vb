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
                ' a new row that nothing was typed into (the grid starts one as soon as the cursor enters it,
                ' with the parent's key where a relation lists it) and a row that breaks a rule of the data set
                ' stay out, and the rest is written.
                Dim grid As System.Windows.Forms.DataGrid = CType(Me.Controls(0), System.Windows.Forms.DataGrid)
                Dim rows As System.Windows.Forms.BindingManagerBase = Me.BindingContext(grid.DataSource, grid.DataMember)
                Dim member As String = grid.DataMember.Substring(grid.DataMember.LastIndexOf("."c) + 1)
                Dim keys As System.Data.DataColumn() = If(m_Data.Relations.Contains(member), m_Data.Relations(member).ChildColumns, New System.Data.DataColumn() {})
                Dim row As System.Data.DataRowView = If(rows.Position < 0, Nothing, TryCast(rows.Current, System.Data.DataRowView))
                grid.Select(grid.CurrentRowIndex)
                Try
                    If row IsNot Nothing AndAlso row.IsNew AndAlso row.Row.Table.Columns.Cast(Of System.Data.DataColumn)().All(Function(column) column.AutoIncrement OrElse keys.Contains(column) OrElse row.Row.IsNull(column)) Then
                        rows.CancelCurrentEdit()
                    Else
                        rows.EndCurrentEdit()
                    End If
                Catch ex As System.Data.DataException
                    rows.CancelCurrentEdit()
                End Try
                m_Data.WriteXml(m_FileName)
            End If
            MyBase.OnFormClosing(e)
        End Sub

    End Class

End Namespace
