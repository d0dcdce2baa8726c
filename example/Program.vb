' A short example of IP_DataDataSet: a few hosts, the failed ones copied to Failure_List,
' one host looked up by its key, and the whole dataset written as XML to standard output.
Module Program
    Sub Main()
        Dim data As New IP_DataDataSet()
        data.IP_List.AddIP_ListRow("門禁", "總務處", "192.0.2.1", "正常", "2026/12/14 08:00", "2026/12/14 08:00")
        data.IP_List.AddIP_ListRow("監視", "資訊室", "192.0.2.2", "失敗", "2026/12/13 17:30", "2026/12/14 08:00")
        data.IP_List.AddIP_ListRow("廣播", "學務處", "192.0.2.3", "正常", "2026/12/14 08:00", "2026/12/14 08:00")

        For Each host In data.IP_List
            If host.狀態 = "失敗" Then
                data.Failure_List.AddFailure_ListRow(host.單位, host.IP, host.狀態, host.最近測通時間, host.前次測試時間)
            End If
        Next

        Dim found = data.IP_List.FindBy識別碼(-2)
        Console.WriteLine($"識別碼 -2: {found.系統} {found.單位} {found.IP} {found.狀態}")
        Console.WriteLine($"Failure_List: {data.Failure_List.Count} host(s)")
        data.WriteXml(Console.Out)
        Console.WriteLine()
    End Sub
End Module
