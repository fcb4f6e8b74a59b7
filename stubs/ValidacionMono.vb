' Stand-in for what Mono's Windows Forms leaves out: ContainerControl.Validate is not implemented
' there, and BindingSource.EndEdit does not pull the controls' values into the data source as
' Windows does, so a value typed or set in a bound box would not reach the row the forms save.
' Under Mono, every binding of the open forms writes its value as soon as it changes.
Friend Module ValidacionMono
    Friend Sub Instalar()
        If Type.GetType("Mono.Runtime") Is Nothing Then Return
        AddHandler Application.Idle,
            Sub()
                For Each f As Form In Application.OpenForms
                    Ajustar(f)
                Next
            End Sub
    End Sub

    Private Sub Ajustar(c As Control)
        For Each b As Binding In c.DataBindings
            b.DataSourceUpdateMode = DataSourceUpdateMode.OnPropertyChanged
        Next
        For Each h As Control In c.Controls
            Ajustar(h)
        Next
    End Sub
End Module
