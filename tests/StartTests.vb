''' <summary>
''' Checks the form's starting state: visible with an icon and a button image, fgMain holding only
''' its header row, and grpDoMerge hidden.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub WindowOpensWithItsControlsGridsAndImages()
        Using drvMerge As New FormDriver
            With drvMerge
                Assert.True(.frmTest.Visible)
                Assert.NotNull(.frmTest.Icon)
                Assert.NotNull(.Find(Of Button)("btnMergeRevenue").Image)
                Assert.Equal(1, .Find(Of C1.Win.C1FlexGrid.C1FlexGrid)("fgMain").Rows.Count)
                Assert.False(.Find(Of GroupBox)("grpDoMerge").Visible)
            End With
        End Using
    End Sub

End Class
