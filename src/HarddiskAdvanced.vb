' On form load, queries WMI for physical disk drives and lists each IDE disk in the tree, one
' top-level node per disk with its size and geometry as child nodes. Any exception ends the
' listing silently, leaving the nodes added so far.
Imports System.Management

Public Class HarddiskAdvanced

    Private Sub HarddiskAdvanced_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer = 0
        Try
            ' Selects every Win32_DiskDrive instance; filtering by interface happens in the loop.
            Dim searcher As New ManagementObjectSearcher("root\CIMV2", "SELECT * FROM Win32_DiskDrive")
            Dim disks As ManagementObjectCollection = searcher.Get()

            ' Clearing first makes the new disk nodes start at index 0, matching i.
            treHrdDskAdvan.Nodes.Clear()
            For Each winHD As ManagementObject In disks
                ' Non-IDE disks get no node and leave i unchanged, but are still disposed below.
                If (winHD("interfacetype") = "IDE") Then
                    ' i counts the IDE disks listed so far, so it is the index of the new disk node.
                    treHrdDskAdvan.Nodes.Add("Harddisk Name : " & winHD("Caption"))
                    ' Size is in bytes, and dividing by 1024 three times gives GiB rounded to a
                    ' whole number, e.g. 500107862016 bytes gives about 465.76, shown as 466.
                    treHrdDskAdvan.Nodes(i).Nodes.Add("Size : " & Math.Round((winHD("size") / 1024) / 1024 / 1024, 0) & " GBytes")
                    treHrdDskAdvan.Nodes(i).Nodes.Add("Bytes Per Sector : " & winHD("bytespersector"))
                    treHrdDskAdvan.Nodes(i).Nodes.Add("Interface type : " & winHD("interfacetype"))
                    treHrdDskAdvan.Nodes(i).Nodes.Add("Serial Number : " & winHD("serialnumber"))
                    treHrdDskAdvan.Nodes(i).Nodes.Add("Total Cylinders: " & winHD("totalcylinders"))
                    treHrdDskAdvan.Nodes(i).Nodes.Add("Total Heads : " & winHD("totalheads"))
                    treHrdDskAdvan.Nodes(i).Nodes.Add("Total Sectors : " & winHD("totalsectors"))
                    treHrdDskAdvan.Nodes(i).Nodes.Add("Total Tracks : " & winHD("totaltracks"))
                    treHrdDskAdvan.Nodes(i).Nodes.Add("Tracks Per Cylinder : " & winHD("trackspercylinder"))
                    treHrdDskAdvan.Nodes(i).Nodes.Add("Firmware Revision : " & winHD("firmwarerevision"))
                    treHrdDskAdvan.ExpandAll()
                    i += 1
                End If
                winHD.Dispose()
            Next winHD
            disks.Dispose()
            searcher.Dispose()
        Catch ex As Exception

        End Try
    End Sub
End Class
