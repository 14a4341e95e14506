''' <summary>
''' Clicks the book captions in the navigator and checks panel heights: a clicked card opens to 180
''' and the card opened before drops back to Closed. A second click on an open card closes it. The
''' close button disposes the form.
''' </summary>
Public Class NavigatorTests
    Inherits FormTest

    Const Closed As Integer = 18

    <Fact>
    Sub ABookCardOpensAndTheOneBeforeCloses()
        Click(frm.Label_Sel_MT)
        Assert.Equal(180, frm.Panel_Sel_MT.Height)
        Dim card As PanelCard = CType(frm.Panel_Sel_MT.Tag, PanelCard)
        Assert.Equal(28, card.ChpLabels.Count)
        Assert.Equal("MT28", card.ChpLabels(27).Name)
        ' The 28 labels have three distinct Left values, so they stand in three columns.
        Assert.Equal(3, card.ChpLabels.Select(Function(l) l.Left).Distinct.Count)

        Click(frm.Label_Sel_MK)
        Assert.Equal(Closed, frm.Panel_Sel_MT.Height)
        Assert.Equal(180, frm.Panel_Sel_MK.Height)

        Click(frm.Label_Sel_MK)
        Assert.Equal(Closed, frm.Panel_Sel_MK.Height)

        ' A book of one chapter goes straight to it and never opens.
        Click(frm.Label_Sel_GAL)
        Click(frm.Label_Sel_PHL)
        Assert.Equal(Closed, frm.Panel_Sel_GAL.Height)
        Assert.Equal(Closed, frm.Panel_Sel_PHL.Height)
    End Sub

    <Fact>
    Sub CloseButtonClosesTheWindow()
        frm.CloseButton.PerformClick()
        Assert.True(frm.IsDisposed)
    End Sub

End Class
