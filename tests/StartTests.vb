Public Class StartTests

    ' Subclase de prueba: abre OnCreateMainForm y MainForm del arranque real.
    Private Class TestApplication
        Inherits My.MyApplication

        Public Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub TheStartMakesForm1TheMainForm()
        Dim mainForm = New TestApplication().CreateMainForm()
        Assert.IsType(Of System_adesive.Form1)(mainForm)
        mainForm.Dispose()
    End Sub

End Class
