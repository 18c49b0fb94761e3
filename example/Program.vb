' Registers a machine with the DataAccess service named by the setting FWSet_FWAPI_DataAccess, sets and
' reads back a few values, and prints the status overview.
Module Program
    Sub Main()
        Dim client As New DataAccess()
        Console.WriteLine("Service: " & client.Url)
        client.VerifyCncExists("Example1")
        client.SetMode("Example1", "Production")
        client.SetPartId("Example1", "PN-100")
        client.SetPartCount("Example1", 42)
        client.SetStatus("Example1", RTCncStatusCode.Running)
        Console.WriteLine("Example1: mode {0}, part {1}, count {2}, status {3}", client.GetMode("Example1"), client.GetPartId("Example1"), client.GetPartCount("Example1"), client.GetStatus("Example1"))
        Dim count As Short
        Dim records() As MachineStatus = Nothing
        client.GetAllStatuses(count, records)
        Console.WriteLine("{0} machines:", count)
        For Each s In records
            Console.WriteLine("  {0,-10} {1,-8} group {2,-8} part {3,-8} count {4}", s.Name, s.Status, s.ViewGroup, s.PartID, s.PartCount)
        Next
    End Sub
End Module
