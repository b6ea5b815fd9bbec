Public Class StartTests

    <Fact>
    Public Sub StartShowsTheFileRowsAndWritesThemBackOnClosing()
        Dim path As String = System.IO.Path.GetTempFileName()
        Dim data As New AstraDB
        Dim aries As AstraDB.SignsRow = data.Signs.NewSignsRow()
        aries.Name = "Ariete"
        data.Signs.AddSignsRow(aries)
        data.WriteXml(path)

        Dim shown As AstraDB = Nothing
        Dim onIdle As System.EventHandler = Nothing
        onIdle = Sub(sender, e)
                     RemoveHandler System.Windows.Forms.Application.Idle, onIdle
                     Dim form As System.Windows.Forms.Form = System.Windows.Forms.Application.OpenForms(0)
                     shown = CType(CType(form.Controls(0), System.Windows.Forms.DataGrid).DataSource, AstraDB)
                     Dim taurus As AstraDB.SignsRow = shown.Signs.NewSignsRow()
                     taurus.Name = "Toro"
                     shown.Signs.AddSignsRow(taurus)
                     form.Close()
                 End Sub
        AddHandler System.Windows.Forms.Application.Idle, onIdle
        Dim ui As New System.Threading.Thread(Sub() App.Launcher.MainApplication.Main(New String() {path}))
        ui.SetApartmentState(System.Threading.ApartmentState.STA)
        ui.Start()
        Assert.True(ui.Join(60000))

        Assert.Equal("Ariete", shown.Signs(0).Name)
        Dim written As New AstraDB
        written.ReadXml(path)
        Assert.Equal(2, written.Signs.Count)
        Assert.Equal("Toro", written.Signs(1).Name)
    End Sub

End Class
