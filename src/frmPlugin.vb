Imports DaikaHyoCalcPlugin

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPlugin
    Inherits DaikaHyoCalcPlugin.FormEx

    ''' <summary>
    ''' Every control field below is Nothing until InitializeComponent returns, so any setup that
    ''' reads or changes a control must come after this call.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes sure the base form still releases its window handle and child
        ' controls, even if disposing the component container throws.
        Try
            ' The container is touched only on an explicit Dispose call, never from the finalizer.
            ' It stays Nothing when the form holds no non-visual components, so the check must
            ' stay.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Dispose runs on both the explicit and the finalizer path, with the same
            ' flag passed through.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' An unassigned row array is Nothing rather than an empty array, so it must be checked before
    ''' it is iterated or its Length is read.
    ''' </summary>
    Public BugakariLineItemRow As DataRow()
    ''' <summary>
    ''' Declaring these DataTable fields creates no table. Each stays Nothing until something
    ''' assigns it, and reading columns or rows before that throws.
    ''' </summary>
    Public SekoLineItemEditTable As DataTable
    Public SekoLineItem As DataTable
    Public SekoItem As DataTable
    Public KikaiSonryo As DataTable
    ''' <summary>
    ''' Integer fields start at zero, so a zero here cannot be told apart from a quantity that was
    ''' never set. The type also cannot hold a fractional quantity.
    ''' </summary>
    Public SekisanSuryo As Integer
    Public SettingValue As DataTable
    ''' <summary>
    ''' This ID also starts at zero, so zero cannot be used to mean "no item selected" unless the
    ''' assigning code guarantees real IDs are never zero.
    ''' </summary>
    Public SekoItemID As Integer

    Private Plugin As Plugin
    ''' <summary>
    ''' This stays Nothing until assigned, just like the public row array above.
    ''' </summary>
    Private SettingValueRow As DataRow()
    ''' <summary>
    ''' This ID starts at zero until set, so the same caution about zero applies.
    ''' </summary>
    Private kikaiSonryoID As Integer
    ''' <summary>
    ''' As a Const, this value is fixed at compile time and shared by every instance of the dialog.
    ''' It cannot vary per estimate without changing its declaration.
    ''' </summary>
    Private Const StdSuryo As Integer = 1

    Private Sub frmPlugin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim lineItems = ItemLineItems()
        For Each cmb In {cmbSewayaku, cmbFutsuSagyoin, cmbBackhoe, cmbBulldozer}
            FillList(cmb, lineItems)
        Next
        FillList(cmbConstructionMethod, SettingRows("ConstructionMethod"))
        FillList(cmbE, SettingRows("E"))
        FillList(cmbD, SettingRows("D"))
        For Each cmb In {cmbConstructionMethod, cmbE, cmbD}
            cmb.SelectedIndex = 0
        Next
        ShowStep()
    End Sub

    ''' <summary>
    ''' The line items of the construction item being worked on, in SortID order. The matching
    ''' combo boxes list them in this order and SekoLineItemEditTable is made from it, so an item's
    ''' index in a combo box is the index of its row in the table.
    ''' </summary>
    Private Function ItemLineItems() As DataView
        Return New DataView(SekoLineItem, "SekoItemID = " & SekoItemID, "SortID", DataViewRowState.CurrentRows)
    End Function

    Private Function SettingRows(settingName As String) As DataView
        Return New DataView(SettingValue, "SettingName = '" & settingName & "'", "", DataViewRowState.CurrentRows)
    End Function

    Private Shared Sub FillList(cmb As ucComboBox, rows As DataView)
        cmb.DisplayMember = "Name"
        For Each row As DataRowView In rows
            cmb.Items.Add(row)
        Next
    End Sub

    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles btnNext.Click
        tabStep.SelectedIndex += 1
    End Sub

    Private Sub btnBack_Click(sender As Object, e As EventArgs) Handles btnBack.Click
        tabStep.SelectedIndex -= 1
    End Sub

    Private Sub tabStep_SelectedIndexChanged(sender As Object, e As EventArgs) Handles tabStep.SelectedIndexChanged
        ShowStep()
    End Sub

    ''' <summary>
    ''' Sets the step labels and buttons from the page shown; on the last step page the quantities
    ''' are reflected into the line items.
    ''' </summary>
    Private Sub ShowStep()
        Dim stepIndex = tabStep.SelectedIndex
        Dim lastStep = tabStep.TabPages.IndexOf(tabShowGrid)
        Dim labels = {lblStep1, lblStep2, lblStep3, lblStep4, lblStep5}
        For i = 0 To labels.Length - 1
            labels(i).Font = New Font(labels(i).Font, If(i = stepIndex, FontStyle.Bold, FontStyle.Regular))
        Next
        btnBack.Enabled = stepIndex > 0
        btnNext.Enabled = stepIndex < lastStep
        btnOK.Enabled = stepIndex = lastStep
        If stepIndex = lastStep Then ReflectQuantities()
    End Sub

    Private Sub Input_Changed(sender As Object, e As EventArgs) Handles cmbConstructionMethod.SelectedIndexChanged,
            cmbE.SelectedIndexChanged, cmbD.SelectedIndexChanged, numA.TextChanged, numB.TextChanged,
            numCa.TextChanged, numCb.TextChanged, numCc.TextChanged, numF.TextChanged
        Calculate()
    End Sub

    ''' <summary>Works out the 数量計算 page by the formulas printed on its labels.</summary>
    Private Sub Calculate()
        numTR1.Value = SettingOf(cmbConstructionMethod, "Value1")
        numTR2.Value = SettingOf(cmbConstructionMethod, "Value2")
        numC.Value = numCa.Value + 2 * numCb.Value + 3 * numCc.Value
        numD_TD.Value = SettingOf(cmbD, "Value1")
        numD_TB.Value = SettingOf(cmbD, "Value2")
        Dim A = numA.Value, B = numB.Value, C = numC.Value, E = SettingOf(cmbE, "Value1"), F = numF.Value

        Dim D = numD_TD.Value
        numTDt1.Value = 9.2D * A + 113.8D * B + D + 1.0D * F - 8.5D
        numTDt2.Value = 5.5D * A + 55.5D * B + D + 1.1D * F - 13.8D
        numTDt3.Value = 3.8D * A + F - 5.0D
        numTDt4.Value = -5.9D * A + 16.7D
        numTDt5.Value = 1070.0D * A * B + 6.9D * C + D + 1.7D * E + 1.6D
        numTDt6.Value = -2.4D * A + 3.0D * E + 2.4D
        numTDt7.Value = -7.6D * A + 2.5D * E + 13.5D

        D = numD_TB.Value
        numTBt1.Value = -7.7D * A + 115.3D * B + D + 0.9D * F - 0.9D
        numTBt2.Value = -23.5D * A + 24.3D * B + D + 0.1D * F + 19.2D
        numTBt3.Value = -6.6D * A + 0.3D * F + 1.2D
        numTBt4.Value = -2.4D * A + 1.5D
        numTBt5.Value = 270.0D * A * B + D + 4.6D
        numTBt6.Value = -2.3D * A + 2.2D
        numTBt7.Value = -3.4D * A + 4.6D

        ' The first method (順送り工法) strips, returns and levels the topsoil in one pass (t1); the
        ' second (はぎ取り戻し工法) does it in the steps t2 to t4.
        If cmbConstructionMethod.SelectedIndex = 1 Then
            numTD.Value = numTDt2.Value + numTDt3.Value + numTDt4.Value + numTDt5.Value + numTDt6.Value + numTDt7.Value
            numTB.Value = numTBt2.Value + numTBt3.Value + numTBt4.Value + numTBt5.Value + numTBt6.Value + numTBt7.Value
        Else
            numTD.Value = numTDt1.Value + numTDt5.Value + numTDt6.Value + numTDt7.Value
            numTB.Value = numTBt1.Value + numTBt5.Value + numTBt6.Value + numTBt7.Value
        End If
    End Sub

    ''' <summary>A column of the setting row chosen in a combo box; 0 while none is chosen.</summary>
    Private Shared Function SettingOf(cmb As ucComboBox, column As String) As Decimal
        Dim row = TryCast(cmb.SelectedItem, DataRowView)
        If row Is Nothing Then Return 0
        Return CDec(row(column))
    End Function

    ''' <summary>
    ''' Makes SekoLineItemEditTable afresh from the item's line items and sets the quantity of each
    ''' matched one; a role left unmatched changes no row.
    ''' </summary>
    Private Sub ReflectQuantities()
        SekoLineItemEditTable = ItemLineItems().ToTable()
        SetSuryo(cmbSewayaku, numTR1.Value)
        SetSuryo(cmbFutsuSagyoin, numTR2.Value)
        SetSuryo(cmbBackhoe, numTB.Value)
        SetSuryo(cmbBulldozer, numTD.Value)
        grdSekoLineItem.DataSource = SekoLineItemEditTable
    End Sub

    Private Sub SetSuryo(cmb As ucComboBox, suryo As Decimal)
        If cmb.SelectedIndex >= 0 Then SekoLineItemEditTable.Rows(cmb.SelectedIndex)("Suryo") = suryo
    End Sub

End Class
