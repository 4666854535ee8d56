''' <summary>
''' Checks that each image resource loads, first with no culture set and then under French (France).
''' </summary>
Public Class ResourcesTests

    <Fact>
    Public Sub EachImageIsReadInTheNeutralAndInAnotherCulture()
        For Each culture In {Nothing, New CultureInfo("fr-FR")}
            My.Resources.Culture = culture
            Try
                For Each image In {My.Resources._Next, My.Resources._Stop, My.Resources.Copy_of_Previous,
                                   My.Resources.My_Picture___torleVia, My.Resources.Pause, My.Resources.Play_2}
                    Assert.NotNull(image)
                Next
            Finally
                ' This runs even if an assertion fails, because Culture is shared state that other
                ' tests read.
                My.Resources.Culture = Nothing
            End Try
        Next
    End Sub
End Class
