' Stands in for WMI as reached through GetObject("WinMgmts:") (Microsoft.VisualBasic's GetObject, which
' throws "Cannot create ActiveX component" under Mono). This module is declared in the program's own
' namespace pellaBex.Net, so a call to GetObject from the program's code finds it before the project's
' Microsoft.VisualBasic import. Only the Win32_BaseBoard class is served: its SerialNumber is this
' machine's board serial (/sys/class/dmi/id/board_serial), or the machine id where the board has none.
Namespace Global.pellaBex.Net

    Public Module WinMgmts
        ''' <summary>Connects to the local WMI service named by path ("WinMgmts:").</summary>
        Public Function GetObject(path As String) As Object
            If Not path.StartsWith("WinMgmts:", StringComparison.OrdinalIgnoreCase) Then
                Throw New Exception("Cannot create ActiveX component.")
            End If
            Return New WmiService()
        End Function
    End Module

    ''' <summary>The WMI service (SWbemServices): lists the instances of a class.</summary>
    Public Class WmiService
        Public Function InstancesOf(className As String) As Object
            If Not String.Equals(className, "Win32_BaseBoard", StringComparison.OrdinalIgnoreCase) Then
                Throw New Exception("Invalid class " & className)
            End If
            Return New List(Of BaseBoard) From {New BaseBoard()}
        End Function
    End Class

    ''' <summary>One Win32_BaseBoard instance: the machine's main board.</summary>
    Public Class BaseBoard
        Public ReadOnly Property SerialNumber As String
            Get
                For Each file In {"/sys/class/dmi/id/board_serial", "/etc/machine-id", "/var/lib/dbus/machine-id"}
                    Try
                        Dim serial = IO.File.ReadAllText(file).Trim()
                        If serial <> "" Then Return serial
                    Catch ex As Exception
                    End Try
                Next
                Return ""
            End Get
        End Property
    End Class

End Namespace
