''' <summary>The host's tables with sample rows, as the estimating host hands them to the plug-in.</summary>
Public Module SampleTables

    ''' <summary>The construction item that the example opens.</summary>
    Public Const OpenedItemID As Integer = 1

    ''' <summary>
    ''' Line items of two construction items; the opened one's rows are not in SortID order in the
    ''' table. Unit is a column of the host's own that the plug-in passes through.
    ''' </summary>
    Public Function SekoLineItem() As DataTable
        Dim table As New DataTable("SekoLineItem")
        table.Columns.Add("SekoLineItemID", GetType(Integer))
        table.Columns.Add("SekoItemID", GetType(Integer))
        table.Columns.Add("SortID", GetType(Integer))
        table.Columns.Add("Name", GetType(String))
        table.Columns.Add("Suryo", GetType(Decimal))
        table.Columns.Add("Unit", GetType(String))
        table.Rows.Add(101, 1, 1, "世話役", 0D, "人")
        table.Rows.Add(102, 1, 2, "普通作業員", 0D, "人")
        table.Rows.Add(104, 1, 4, "ブルドーザ運転", 0D, "h")
        table.Rows.Add(103, 1, 3, "バックホウ運転", 0D, "h")
        table.Rows.Add(105, 1, 5, "諸雑費", 1.5D, "式")
        table.Rows.Add(201, 2, 1, "特殊作業員", 2.5D, "人")
        table.Rows.Add(202, 2, 2, "ダンプトラック運転", 3.0D, "h")
        Return table
    End Function

    ''' <summary>The options of the three setting combo boxes.</summary>
    Public Function SettingValue() As DataTable
        Dim table As New DataTable("SettingValue")
        table.Columns.Add("SettingName", GetType(String))
        table.Columns.Add("Name", GetType(String))
        table.Columns.Add("Value1", GetType(Decimal))
        table.Columns.Add("Value2", GetType(Decimal))
        table.Rows.Add("ConstructionMethod", "順送り工法", 0.4D, 2.1D)
        table.Rows.Add("ConstructionMethod", "はぎ取り戻し工法", 0.6D, 2.9D)
        table.Rows.Add("E", "良好", 0D, 0D)
        table.Rows.Add("E", "普通", 1D, 0D)
        table.Rows.Add("E", "不良", 2D, 0D)
        table.Rows.Add("D", "少ない", 0.5D, 0.3D)
        table.Rows.Add("D", "多い", 2.0D, 1.2D)
        Return table
    End Function

End Module
