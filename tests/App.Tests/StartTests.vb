Public Class StartTests

    <Fact>
    Public Sub StartShowsTheFileRowsAndWritesThemBackOnClosing()
        Dim path As String = System.IO.Path.GetTempFileName()
        Dim data As New AstraDB
        Dim aries As AstraDB.SignsRow = data.Signs.NewSignsRow()
        aries.Name = "Ariete"
        data.Signs.AddSignsRow(aries)
        data.WriteXml(path)

        Dim shown As String = Nothing
        Dim onIdle As System.EventHandler = Nothing
        onIdle = Sub(sender, e)
                     RemoveHandler System.Windows.Forms.Application.Idle, onIdle
                     Dim form As System.Windows.Forms.Form = System.Windows.Forms.Application.OpenForms(0)
                     Dim grid As System.Windows.Forms.DataGrid = CType(form.Controls(0), System.Windows.Forms.DataGrid)
                     shown = CType(grid.DataSource, AstraDB).Signs(0).Name
                     ' The user opens Signs, types a name in the new row and closes the window without leaving the cell.
                     grid.NavigateTo(0, "Signs")
                     form.BindingContext(grid.DataSource, grid.DataMember).AddNew()
                     grid.CurrentCell = New System.Windows.Forms.DataGridCell(1, 1)
                     Dim editor As System.Windows.Forms.DataGridTextBox = grid.Controls.OfType(Of System.Windows.Forms.DataGridTextBox)().Single(Function(box) box.Visible)
                     editor.Text = "Toro"
                     editor.IsInEditOrNavigateMode = False
                     form.Close()
                 End Sub
        AddHandler System.Windows.Forms.Application.Idle, onIdle
        Dim ui As New System.Threading.Thread(Sub() App.Launcher.MainApplication.Main(New String() {path}))
        ui.SetApartmentState(System.Threading.ApartmentState.STA)
        ui.Start()
        Assert.True(ui.Join(60000))

        Assert.Equal("Ariete", shown)
        Dim written As New AstraDB
        written.ReadXml(path)
        Assert.Equal(2, written.Signs.Count)
        Assert.Equal("Toro", written.Signs(1).Name)
    End Sub

End Class
