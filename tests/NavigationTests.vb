Imports Bruchrechnen_neu.My

Public Class NavigationTests

    ''' <summary>
    ''' Each topic opens its first page, "mehr..." its second page with the texts from its .resx,
    ''' and "zurück" brings the overview back; all through the forms' default instances.
    ''' </summary>
    <Fact>
    Public Sub TopicsOpenBothPagesAndReturnToOverview()
        ' MyProject.Forms hands out one default instance per form type. The Bruch00 shown here is
        ' therefore the same form the page handlers bring back, and every "zurück" check below
        ' depends on that sharing.
        Dim forms = MyProject.Forms
        forms.Bruch00.Show()

        Click(forms.Bruch00.Label1)
        Assert.True(forms.Bruch0.Visible)
        ' The overview must really be hidden when a topic opens, not just covered by the new page.
        Assert.False(forms.Bruch00.Visible)
        Click(forms.Bruch0.Label22)
        Assert.True(forms.Bruch01.Visible)
        Click(forms.Bruch01.Label22)
        Assert.True(forms.Bruch00.Visible)

        Click(forms.Bruch00.Label3)
        Assert.True(forms.Bruch02.Visible)
        Click(forms.Bruch02.Label22)
        Assert.True(forms.Bruch03.Visible)
        ' The leading spaces are compared exactly, so any change to the spacing of these texts in
        ' the .resx fails here.
        Assert.StartsWith("        29             31", forms.Bruch03.Text5.Text)
        Assert.StartsWith("      17           17", forms.Bruch03.Text7.Text)
        Click(forms.Bruch03.Label22)
        Assert.True(forms.Bruch00.Visible)

        Click(forms.Bruch00.Label2)
        Assert.True(forms.Bruch04.Visible)
        ' The link to the second page is not always Label22: on Bruch04 it is Label2, and on
        ' Bruch06 it is Label1.
        Click(forms.Bruch04.Label2)
        Assert.True(forms.Bruch05.Visible)
        Assert.Contains("66 ---- : 3 ----", forms.Bruch05.Text7.Text)
        Click(forms.Bruch05.Label22)
        Assert.True(forms.Bruch00.Visible)

        Click(forms.Bruch00.Label4)
        Assert.True(forms.Bruch06.Visible)
        Assert.StartsWith("Ein Vater möchte", forms.Bruch06.Text3.Text)
        ' The DoesNotContain checks pin these texts in the state they have on opening, before any
        ' task label has been clicked.
        Assert.DoesNotContain("Ergebnis", forms.Bruch06.Text3.Text)
        Assert.StartsWith("Eine Speicherkarte", forms.Bruch06.Text4.Text)
        Assert.StartsWith("Für den Bau", forms.Bruch06.Text5.Text)
        Assert.DoesNotContain("878", forms.Bruch06.Text5.Text)
        Assert.StartsWith("Bei einer Tombola", forms.Bruch06.Text6.Text)
        Click(forms.Bruch06.Label1)
        Assert.True(forms.Bruch07.Visible)
        Assert.StartsWith("Eine Butterlieferung", forms.Bruch07.Text1.Text)
        Assert.StartsWith("a) An einer Tankstelle", forms.Bruch07.Text3.Text)
        Assert.StartsWith("Für den Kauf eines Computers", forms.Bruch07.Text5.Text)
        ' Checks that multi-line texts keep their CR LF line breaks after loading from resources.
        Assert.Contains(vbCrLf, forms.Bruch07.Text5.Text)
        Click(forms.Bruch07.Label22)
        Assert.True(forms.Bruch00.Visible)
        forms.Bruch00.Close()
    End Sub

End Class
