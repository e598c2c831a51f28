' Creates and releases the shared barcode reader in g_ScannerIntermec. Both public calls act only
' when g_strDevice is "Intermec".
Imports Intermec.DataCollection

Public Class clsIntermec
    Private Shared Sub Scanner_Ini()
        ' Reads from every scanner, with threaded reading and Code 39, Code 128 and Interleaved 2
        ' of 5 enabled.
        g_ScannerIntermec = New BarcodeReader("AllScanners")
        g_ScannerIntermec.ThreadedRead(True)
        g_ScannerIntermec.symbology.Code39.Enable = True
        g_ScannerIntermec.symbology.Code128.Enable = True
        g_ScannerIntermec.symbology.Interleaved2Of5.Enable = True
        g_ScannerIntermec.symbology.Code39.Enable = True
    End Sub
    Public Shared Sub EnableScanner()
        Select Case g_strDevice
            Case "Intermec"
                Scanner_Ini()
        End Select
    End Sub
    Public Shared Sub DisposeScanner()
        Select Case g_strDevice
            Case "Intermec"
                ' Any error from Dispose is swallowed, including the case where no reader was ever
                ' created.
                Try
                    g_ScannerIntermec.Dispose()
                Catch ex As Exception

                End Try
        End Select
    End Sub
End Class
