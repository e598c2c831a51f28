' Stand-in for Microsoft.WindowsCE.Forms.InputPanel, the handheld's soft keyboard. A desktop has a
' real keyboard, so Enabled only records the value.
Imports System.ComponentModel

Public Class InputPanel
    Inherits Component

    Public Property Enabled As Boolean

    Public Sub New()
    End Sub

    Public Sub New(ByVal container As IContainer)
        container.Add(Me)
    End Sub
End Class
