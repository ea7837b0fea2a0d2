''' <summary>
''' The estimating host's part: it hands the plug-in its tables, shows the dialog and, after 登録,
''' prints the line items that come back.
''' </summary>
Module Program

    Sub Main()
        Using form As New LandConsolidationProject.frmPlugin()
            form.SekoItemID = SampleTables.OpenedItemID
            form.SekoLineItem = SampleTables.SekoLineItem()
            form.SettingValue = SampleTables.SettingValue()
            If form.ShowDialog() = DialogResult.OK Then
                For Each row As DataRow In form.SekoLineItemEditTable.Rows
                    Console.WriteLine("{0}: {1:#,##0.00}", row("Name"), row("Suryo"))
                Next
            Else
                Console.WriteLine("Cancelled: nothing was registered.")
            End If
        End Using
    End Sub

End Module
