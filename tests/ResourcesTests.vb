''' <summary>
''' Checks that seven images read through My.Resources each come back as a Bitmap, so Nothing or
''' another image type fails the test.
''' </summary>
Public Class ResourcesTests

    <Fact>
    Public Sub EachImageLoadsAsABitmap()
        For Each image In {My.Resources.buwedde, My.Resources.guest, My.Resources.guest1, My.Resources.ordenador,
                           My.Resources.ordenador1, My.Resources.Reflection, My.Resources.Reflection1}
            Assert.IsType(Of Bitmap)(image)
        Next
    End Sub

End Class
