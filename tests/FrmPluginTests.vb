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

End Class
