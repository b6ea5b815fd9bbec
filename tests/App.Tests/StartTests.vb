Public Class StartTests

    ''' <summary>Starts the program on the file, lets the user act in its window once it is idle, closes it and waits for the program to end.</summary>
    Private Shared Sub RunTheProgram(ByVal path As String, ByVal user As Action(Of System.Windows.Forms.DataGrid))
        Dim onIdle As System.EventHandler = Nothing
        onIdle = Sub(sender, e)
                     RemoveHandler System.Windows.Forms.Application.Idle, onIdle
                     Dim form As System.Windows.Forms.Form = System.Windows.Forms.Application.OpenForms(0)
                     user(CType(form.Controls(0), System.Windows.Forms.DataGrid))
                     form.Close()
                 End Sub
        AddHandler System.Windows.Forms.Application.Idle, onIdle
        Dim ui As New System.Threading.Thread(Sub() App.Launcher.MainApplication.Main(New String() {path}))
        ui.SetApartmentState(System.Threading.ApartmentState.STA)
        ui.Start()
        Assert.True(ui.Join(60000))
    End Sub

    ''' <summary>The user opens a table and starts a new row, as the grid does when the cursor enters it.</summary>
    Private Shared Sub StartANewRow(ByVal grid As System.Windows.Forms.DataGrid, ByVal table As String)
        grid.NavigateTo(0, table)
        grid.BindingContext(grid.DataSource, grid.DataMember).AddNew()
    End Sub

    ''' <summary>The user opens a table, starts a new row and types text in one of its cells without leaving it.</summary>
    Private Shared Sub TypeInANewRow(ByVal grid As System.Windows.Forms.DataGrid, ByVal table As String, ByVal column As Integer, ByVal text As String)
        StartANewRow(grid, table)
        grid.CurrentCell = New System.Windows.Forms.DataGridCell(grid.CurrentRowIndex, column)
        Dim editor As System.Windows.Forms.DataGridTextBox = grid.Controls.OfType(Of System.Windows.Forms.DataGridTextBox)().Single(Function(box) box.Visible)
        editor.Text = text
        editor.IsInEditOrNavigateMode = False
    End Sub

    Private Shared Function FileWithOneSign() As String
        Dim path As String = System.IO.Path.GetTempFileName()
        Dim data As New AstraDB
        Dim aries As AstraDB.SignsRow = data.Signs.NewSignsRow()
        aries.Name = "Ariete"
        data.Signs.AddSignsRow(aries)
        data.WriteXml(path)
        Return path
    End Function

    <Fact>
    Public Sub StartShowsTheFileRowsAndWritesThemBackOnClosing()
        Dim path As String = FileWithOneSign()
        Dim shown As String = Nothing
        RunTheProgram(path, Sub(grid)
                                shown = CType(grid.DataSource, AstraDB).Signs(0).Name
                                TypeInANewRow(grid, "Signs", 1, "Toro")
                            End Sub)

        Assert.Equal("Ariete", shown)
        Dim written As New AstraDB
        written.ReadXml(path)
        Assert.Equal(2, written.Signs.Count)
        Assert.Equal("Toro", written.Signs(1).Name)
    End Sub

    <Fact>
    Public Sub ClosingLeavesOutANewRowThatNothingWasTypedInto()
        Dim path As String = FileWithOneSign()
        RunTheProgram(path, Sub(grid) StartANewRow(grid, "Signs"))

        Dim written As New AstraDB
        written.ReadXml(path)
        Assert.Equal(1, written.Signs.Count)
    End Sub

    <Fact>
    Public Sub ClosingLeavesOutANewRowThatBreaksARuleAndWritesTheRest()
        Dim path As String = FileWithOneSign()
        RunTheProgram(path, Sub(grid)
                                CType(grid.DataSource, AstraDB).Signs(0).Name = "Toro"
                                TypeInANewRow(grid, "SignToSign", 2, "senza segni")
                            End Sub)

        Dim written As New AstraDB
        written.ReadXml(path)
        Assert.Equal("Toro", written.Signs(0).Name)
        Assert.Equal(0, written.SignToSign.Count)
    End Sub

End Class
