' The dialog is driven as the host and a user drive it: the host's sample tables from the example,
' then clicks and typing on the form's own controls.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class FrmPluginTests

    ''' <summary>A plug-in given the example host's tables, shown as a non-modal window.</summary>
    Private Shared Function OpenForm() As frmPlugin
        Dim form As New frmPlugin With {
            .SekoItemID = SampleTables.OpenedItemID,
            .SekoLineItem = SampleTables.SekoLineItem(),
            .SettingValue = SampleTables.SettingValue()}
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub OpensOnTheFirstStep()
        Using form = OpenForm()
            Assert.Same(form.tabJinkenhi, form.tabStep.SelectedTab)
        End Using
    End Sub

    <Fact>
    Public Sub ListsTheItemsLineItemsAndTheSettingOptions()
        Using form = OpenForm()
            For Each cmb In {form.cmbSewayaku, form.cmbFutsuSagyoin, form.cmbBackhoe, form.cmbBulldozer}
                Assert.Equal({"世話役", "普通作業員", "バックホウ運転", "ブルドーザ運転", "諸雑費"}, ItemTexts(cmb))
                Assert.Equal(-1, cmb.SelectedIndex)
            Next
            Assert.Equal({"順送り工法", "はぎ取り戻し工法"}, ItemTexts(form.cmbConstructionMethod))
            Assert.Equal({"良好", "普通", "不良"}, ItemTexts(form.cmbE))
            Assert.Equal({"少ない", "多い"}, ItemTexts(form.cmbD))
            For Each cmb In {form.cmbConstructionMethod, form.cmbE, form.cmbD}
                Assert.Equal(0, cmb.SelectedIndex)
            Next
        End Using
    End Sub

    Private Shared Function ItemTexts(cmb As ComboBox) As String()
        Return cmb.Items.Cast(Of Object)().Select(Function(item) cmb.GetItemText(item)).ToArray()
    End Function

    <Fact>
    Public Sub NextAndBackWalkTheStepsAndTheStepStateFollowsThePage()
        Using form = OpenForm()
            AssertStep(form, 0)
            For stepIndex = 1 To 4
                form.btnNext.PerformClick()
                AssertStep(form, stepIndex)
            Next
            For stepIndex = 3 To 0 Step -1
                form.btnBack.PerformClick()
                AssertStep(form, stepIndex)
            Next
            form.tabStep.SelectedTab = form.tabCalc
            AssertStep(form, 3)
        End Using
    End Sub

    ''' <summary>The page shown, the bold step label and the buttons of step stepIndex (0 to 4).</summary>
    Private Shared Sub AssertStep(form As frmPlugin, stepIndex As Integer)
        Dim pages = {form.tabJinkenhi, form.tabZairyohi, form.tabUntentanka, form.tabCalc, form.tabShowGeid}
        Dim labels = {form.lblStep1, form.lblStep2, form.lblStep3, form.lblStep4, form.lblStep5}
        Assert.Same(pages(stepIndex), form.tabStep.SelectedTab)
        For i = 0 To 4
            Assert.Equal(i = stepIndex, labels(i).Font.Bold)
        Next
        Assert.Equal(stepIndex > 0, form.btnBack.Enabled)
        Assert.Equal(stepIndex < 4, form.btnNext.Enabled)
        Assert.Equal(stepIndex = 4, form.btnOK.Enabled)
    End Sub

End Class
