' The dialog is driven as the host and a user drive it: the host's sample tables from the example,
' then clicks and typing on the form's own controls.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test builds a fresh form from the sample tables and disposes it through Using; the assembly
''' attribute above turns off parallel test runs, so the tests run one after another.
''' </summary>
Public Class FrmPluginTests

    ''' <summary>A plug-in with the fields that the example host sets.</summary>
    Private Shared Function NewForm() As frmPlugin
        ' The three host fields are set before the form is shown, just as the example host sets
        ' them before ShowDialog.
        Return New frmPlugin With {
            .SekoItemID = SampleTables.OpenedItemID,
            .SekoLineItem = SampleTables.SekoLineItem(),
            .SettingValue = SampleTables.SettingValue()}
    End Function

    ''' <summary>A new plug-in, shown as a non-modal window.</summary>
    Private Shared Function OpenForm() As frmPlugin
        Dim form = NewForm()
        ' Show returns at once, unlike ShowDialog, so the test can go on to drive the form's
        ' controls on the same thread.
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
                ' The role boxes list only line items of item 1, in SortID order: バックホウ運転 (SortID
                ' 3) comes before ブルドーザ運転 (SortID 4) even though the sample table holds them the
                ' other way round, and item 2's rows are absent.
                Assert.Equal({"世話役", "普通作業員", "バックホウ運転", "ブルドーザ運転", "諸雑費"}, ItemTexts(cmb))
                ' No role starts out matched; -1 means nothing is selected.
                Assert.Equal(-1, cmb.SelectedIndex)
            Next
            ' Each setting box lists only the rows whose SettingName belongs to it, and each
            ' starts on its first option.
            Assert.Equal({"順送り工法", "はぎ取り戻し工法"}, ItemTexts(form.cmbConstructionMethod))
            Assert.Equal({"良好", "普通", "不良"}, ItemTexts(form.cmbE))
            Assert.Equal({"少ない", "多い"}, ItemTexts(form.cmbD))
            For Each cmb In {form.cmbConstructionMethod, form.cmbE, form.cmbD}
                Assert.Equal(0, cmb.SelectedIndex)
            Next
        End Using
    End Sub

    Private Shared Function ItemTexts(cmb As ComboBox) As String()
        ' GetItemText gives the text that the box shows for an item, whatever kind of object the
        ' item is.
        Return cmb.Items.Cast(Of Object)().Select(Function(item) cmb.GetItemText(item)).ToArray()
    End Function

    <Fact>
    Public Sub NextAndBackWalkTheStepsAndTheStepStateFollowsThePage()
        Using form = OpenForm()
            AssertStep(form, 0)
            ' Four Next clicks walk from step 0 to step 4, and the Back loop then returns from 3
            ' to 0.
            For stepIndex = 1 To 4
                form.btnNext.PerformClick()
                AssertStep(form, stepIndex)
            Next
            For stepIndex = 3 To 0 Step -1
                form.btnBack.PerformClick()
                AssertStep(form, stepIndex)
            Next
            ' Selecting the page directly, without a button, must still move the bold label and
            ' the button states to step 3.
            form.tabStep.SelectedTab = form.tabCalc
            AssertStep(form, 3)
        End Using
    End Sub

    ''' <summary>The page shown, the bold step label and the buttons of step stepIndex (0 to 4).</summary>
    Private Shared Sub AssertStep(form As frmPlugin, stepIndex As Integer)
        Dim pages = {form.tabJinkenhi, form.tabZairyohi, form.tabUntentanka, form.tabCalc, form.tabShowGrid}
        Dim labels = {form.lblStep1, form.lblStep2, form.lblStep3, form.lblStep4, form.lblStep5}
        Assert.Same(pages(stepIndex), form.tabStep.SelectedTab)
        For i = 0 To 4
            ' Exactly one label is bold: the one for the current step.
            Assert.Equal(i = stepIndex, labels(i).Font.Bold)
        Next
        ' Back is off only on the first step, Next is off only on the last, and OK is on only on
        ' the last.
        Assert.Equal(stepIndex > 0, form.btnBack.Enabled)
        Assert.Equal(stepIndex < 4, form.btnNext.Enabled)
        Assert.Equal(stepIndex = 4, form.btnOK.Enabled)
    End Sub

    ''' <summary>Types the inputs of the 数量計算 page as a user would; C comes to 1.7.</summary>
    Private Shared Sub TypeInputs(form As frmPlugin)
        ' Setting Text rather than Value goes through the box's text-change parse, as typing does.
        form.numA.Text = "0.3"
        form.numB.Text = "0.005"
        form.numCa.Text = "0.5"
        form.numCb.Text = "0.3"
        form.numCc.Text = "0.2"
        form.numF.Text = "15"
    End Sub

    <Fact>
    Public Sub CalculatesByTheLabelsFormulasWithTheFirstMethod()
        Using form = OpenForm()
            form.cmbE.SelectedIndex = 1
            TypeInputs(form)
            ' TR1 and TR2 are Value1 and Value2 of 順送り工法, the first method, and D_TD and D_TB are
            ' those of 少ない, the first obstacle option.
            Assert.Equal({0.4D, 2.1D, 1.7D, 0.5D, 0.3D},
                         {form.numTR1.Value, form.numTR2.Value, form.numC.Value, form.numD_TD.Value, form.numD_TB.Value})
            Assert.Equal({10.329D, 5.1275D, 11.14D, 14.93D, 17.135D, 4.68D, 13.72D},
                         {form.numTDt1.Value, form.numTDt2.Value, form.numTDt3.Value, form.numTDt4.Value,
                          form.numTDt5.Value, form.numTDt6.Value, form.numTDt7.Value})
            Assert.Equal({11.1665D, 14.0715D, 3.72D, 0.78D, 5.305D, 1.51D, 3.58D},
                         {form.numTBt1.Value, form.numTBt2.Value, form.numTBt3.Value, form.numTBt4.Value,
                          form.numTBt5.Value, form.numTBt6.Value, form.numTBt7.Value})
            Assert.Equal(45.864D, form.numTD.Value)
            Assert.Equal(21.5615D, form.numTB.Value)
            ' Text shows the value through the FormatString "#,##0.00", so 45.864 is displayed as
            ' 45.86 while Value keeps the third decimal.
            Assert.Equal("45.86", form.numTD.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TheSecondMethodSumsTheStripAndReturnSteps()
        Using form = OpenForm()
            form.cmbE.SelectedIndex = 1
            TypeInputs(form)
            ' Changing the method after the inputs are typed recalculates at once: TD goes from
            ' 45.864 in the first-method test to 66.7325, and TB from 21.5615 to 28.9665.
            form.cmbConstructionMethod.SelectedIndex = 1
            ' TR1 and TR2 become Value1 and Value2 of はぎ取り戻し工法.
            Assert.Equal({0.6D, 2.9D}, {form.numTR1.Value, form.numTR2.Value})
            Assert.Equal(66.7325D, form.numTD.Value)
            Assert.Equal(28.9665D, form.numTB.Value)
        End Using
    End Sub

    <Fact>
    Public Sub AnotherObstacleOptionMovesBothMachinesD()
        Using form = OpenForm()
            TypeInputs(form)
            ' This test keeps E at its first option, yet TDt1 and TBt1 differ from the
            ' first-method test by exactly 1.5 and 0.9. These are the rises of D_TD (0.5 to 2.0)
            ' and D_TB (0.3 to 1.2).
            form.cmbD.SelectedIndex = 1
            Assert.Equal({2.0D, 1.2D}, {form.numD_TD.Value, form.numD_TB.Value})
            Assert.Equal(11.829D, form.numTDt1.Value)
            Assert.Equal(12.0665D, form.numTBt1.Value)
        End Using
    End Sub

    ''' <summary>Matches the roles to the line items at these combo indexes; -1 leaves a role unmatched.</summary>
    Private Shared Sub Match(form As frmPlugin, sewayaku As Integer, futsuSagyoin As Integer, backhoe As Integer, bulldozer As Integer)
        ' Each index picks from the role box's list, which holds item 1's line items in SortID
        ' order, so indexes 0 to 4 are rows 101 to 105.
        form.cmbSewayaku.SelectedIndex = sewayaku
        form.cmbFutsuSagyoin.SelectedIndex = futsuSagyoin
        form.cmbBackhoe.SelectedIndex = backhoe
        form.cmbBulldozer.SelectedIndex = bulldozer
    End Sub

    Private Shared Sub GoToLastStep(form As frmPlugin)
        ' Four Next clicks from the first step reach the grid page, step 4.
        For i = 1 To 4
            form.btnNext.PerformClick()
        Next
    End Sub

    Private Shared Function Quantities(table As DataTable) As Decimal()
        ' Reads Suryo in the table's own row order.
        Return table.Rows.Cast(Of DataRow)().Select(Function(row) CDec(row("Suryo"))).ToArray()
    End Function

    <Fact>
    Public Sub ReflectsTheQuantitiesIntoTheMatchedLineItems()
        Using form = OpenForm()
            ' The roles go to 世話役, 普通作業員, バックホウ運転 and ブルドーザ運転 in turn, and 諸雑費 stays unmatched.
            Match(form, 0, 1, 2, 3)
            TypeInputs(form)
            GoToLastStep(form)
            Dim table = form.SekoLineItemEditTable
            Assert.Same(table, form.grdSekoLineItem.DataSource)
            ' The edit table holds only item 1's rows, in SortID order, not in the host table's
            ' order, where 104 comes before 103.
            Assert.Equal({101, 102, 103, 104, 105}, table.Rows.Cast(Of DataRow)().Select(Function(row) CInt(row("SekoLineItemID"))))
            ' 世話役 and 普通作業員 get 0.4 and 2.1, the TR1 and TR2 of the first method. バックホウ運転 gets
            ' 21.5615, the TB of the first-method test, and the unmatched 諸雑費 keeps its 1.5.
            Assert.Equal({0.4D, 2.1D, 21.5615D, 38.664D, 1.5D}, Quantities(table))
            ' Unit is carried over from the host table unchanged.
            Assert.Equal("h", table.Rows(2)("Unit"))
            ' The page only shows the line items: it offers no blank row to add, and Delete on a
            ' selected row removes nothing from the table that the host reads.
            Dim grid = form.grdSekoLineItem
            Assert.Equal(table.Rows.Count, grid.Rows.Count)
            grid.CurrentCell = grid.Rows(3).Cells(0)
            grid.Rows(3).Selected = True
            ' ProcessDeleteKey is the protected DataGridView method that handles the Delete key;
            ' calling it through reflection presses Delete on the selected row.
            GetType(DataGridView).GetMethod("ProcessDeleteKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {Keys.Delete})
            Assert.Equal(5, table.Rows.Count)

            form.btnBack.PerformClick()
            ' Going back to step 3, changing F from 15 to 16 and coming forward again rebuilds the
            ' quantities: the backhoe row rises by 0.9 and the bulldozer row by 1.0.
            form.numF.Text = "16"
            form.btnNext.PerformClick()
            Assert.Equal({0.4D, 2.1D, 22.4615D, 39.664D, 1.5D}, Quantities(form.SekoLineItemEditTable))
            ' The host's own SekoLineItem keeps its sample quantities; only the edit table
            ' changes.
            Assert.Equal(Quantities(SampleTables.SekoLineItem()), Quantities(form.SekoLineItem))
        End Using
    End Sub

    <Fact>
    Public Sub AnUnmatchedRoleChangesNoRow()
        Using form = OpenForm()
            ' 世話役 and バックホウ運転 are left unmatched.
            Match(form, -1, 1, -1, 3)
            TypeInputs(form)
            GoToLastStep(form)
            ' The unmatched rows keep their sample 0, while the matched rows get the same 2.1 and
            ' 38.664 as when every role is matched.
            Assert.Equal({0D, 2.1D, 0D, 38.664D, 1.5D}, Quantities(form.SekoLineItemEditTable))
        End Using
    End Sub

    ''' <summary>Shows the plug-in as the host does, clicks through it, and returns ShowDialog's answer.</summary>
    Private Shared Function ShowDialogAndClick(form As frmPlugin, clicks As Action) As DialogResult
        ' The clicks run from Shown because ShowDialog does not return until the dialog closes.
        AddHandler form.Shown,
            Sub()
                clicks()
                ' A click that failed to close the dialog must fail the test, not hang it.
                If form.DialogResult = DialogResult.None Then form.Close()
            End Sub
        Return form.ShowDialog()
    End Function

    <Fact>
    Public Sub RegisterClosesWithOKAndHandsBackTheTable()
        Using form = NewForm()
            Dim result = ShowDialogAndClick(form,
                Sub()
                    ' Only 世話役 is matched, and no inputs are typed.
                    Match(form, 0, -1, -1, -1)
                    GoToLastStep(form)
                    form.btnOK.PerformClick()
                End Sub)
            Assert.Equal(DialogResult.OK, result)
            ' 世話役 gets 0.4 while the other rows keep their sample quantities.
            Assert.Equal({0.4D, 0D, 0D, 0D, 1.5D}, Quantities(form.SekoLineItemEditTable))
        End Using
    End Sub

    <Fact>
    Public Sub CancelClosesWithCancel()
        Using form = NewForm()
            ' Clicking Cancel on the first step closes the dialog with Cancel.
            Assert.Equal(DialogResult.Cancel, ShowDialogAndClick(form, Sub() form.btnCancel.PerformClick()))
        End Using
    End Sub

End Class
