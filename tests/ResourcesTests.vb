Imports System.Drawing
Imports NUnit.Framework
Imports YourWanIP.My.Resources

Public Class ResourcesTests

    <Test>
    Public Sub MyResourcesLoadTheirImages()
        Dim blank As New Size(16, 16)
        ' Every image in this list is expected to be 16 by 16 pixels.
        For Each image As Image In {Arrow, Arrow2, arrow3, Arrow4, Drag, Drag2, images, refresh, SEO_refresh_round_arrow_change_recycle_repeat_32}
            Assert.That(image.Size, [Is].EqualTo(blank))
        Next
        ' Globe_icon__1_ is held to the same size but asserted outside the Image loop.
        Assert.That(Globe_icon__1_.Size, [Is].EqualTo(blank))
    End Sub

End Class
