Imports System.Globalization
Imports Xunit

Namespace Elegant.Ui.Samples.RibbonUISample.Tests
    Public Class RibbonUISampleVBTests
        <Fact>
        Public Sub PiecesOfTheResourcesModuleShareOneManagerAndCulture()
            ' Pieces 1, 3 and 11 of the one module; the manager lives in piece 1, the culture field in piece 3.
            Assert.Equal(New Drawing.Size(32, 32), Global.My.Resources.Resources._1_2EmptyMatrix_Large.Size)
            Assert.Equal(New Drawing.Size(16, 16), Global.My.Resources.Resources.BlockArrows9_Small.Size)
            Assert.Equal(New Drawing.Size(32, 32), Global.My.Resources.Resources.Union3_Large.Size)
            Global.My.Resources.Resources.Culture = CultureInfo.InvariantCulture
            Assert.Same(CultureInfo.InvariantCulture, Global.My.Resources.Resources.Culture)
            Assert.NotNull(Global.My.Resources.Resources.Union3_Large)
            Global.My.Resources.Resources.Culture = Nothing
        End Sub
    End Class
End Namespace
