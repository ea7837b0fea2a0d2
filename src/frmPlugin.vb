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

End Class
