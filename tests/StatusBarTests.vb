Imports Xunit
Imports SharpDX
Imports VentsimUI

Public Class StatusBarTests
    <Fact>
    Public Sub ShowsPositionAsGridCells()
        Using form As New VentsimSafety.frmMainForm()
            Dim mainForm As IMainForm = form
            Try
                ' With a cell size of 50, the position 250, -75, 125 divides to 5, -1.5, 2.5, and
                ' the status bar is expected to show 5, -2, 2.
                Current = New CurrentModel With {.MSelectRectHW = 50}
                mainForm.statusBarUpdateCoords(New Vector3(250, -75, 125))
                Assert.Equal("[5, -2, 2]", form.statuspos.Text)

                ' With no current model, the raw coordinates are expected to be shown, so 2.5,
                ' -1.5, 0.4 becomes 2, -2, 0.
                Current = Nothing
                mainForm.statusBarUpdateCoords(New Vector3(2.5F, -1.5F, 0.4F))
                Assert.Equal("[2, -2, 0]", form.statuspos.Text)

                ' A zero or negative cell size is expected to leave the coordinates undivided.
                For Each cellSize As Single In {0, -50}
                    Current = New CurrentModel With {.MSelectRectHW = cellSize}
                    mainForm.statusBarUpdateCoords(New Vector3(7, -3, 12))
                    Assert.Equal("[7, -3, 12]", form.statuspos.Text)
                Next
            Finally
                ' Current is shared across tests, so it is cleared even when an assertion fails.
                Current = Nothing
            End Try
        End Using
    End Sub
End Class
