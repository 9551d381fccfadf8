''' <summary>
''' Bundles three Label controls into one Labels object; LabelsList appends each into one shared,
''' application-wide list without checking for duplicates.
''' </summary>
Public Class Labels
    Public Property lblHor As Label

    Public Property lblVer As Label

    Public Property lblWD As Label

    Public Sub New(lblH, lblV, lblW)
        lblHor = lblH
        lblVer = lblV
        lblWD = lblW

    End Sub



End Class

Public Class LabelsList
    Public Shared LabelList As New List(Of Labels)

    Public Shared Sub Add(lbl As Labels)
        LabelList.Add(lbl)
    End Sub
End Class
