' Stand-in for the third-party grid control C1.Win.C1TrueDBGrid, which no package
' registry here serves. It shows an empty grid and holds only the members that
' Form1.Designer.vb sets, as plain properties; it parses, prints and draws nothing
' of its own. Its types lie in the root namespace C1.Win.C1TrueDBGrid.

Public Enum TabActionEnum
    ColumnNavigation
End Enum

Public Class PreviewInfo
    Public Property Location As System.Drawing.Point
    Public Property Size As System.Drawing.Size
    Public Property ZoomFactor As Double
End Class

Public Class PrintInfo
    Public Property PageSettings As System.Drawing.Printing.PageSettings
End Class

Public Class C1TrueDBGrid
    Inherits System.Windows.Forms.DataGridView

    Public Property AlternatingRows As Boolean
    Public Property FetchRowStyles As Boolean
    Public Property FilterBar As Boolean
    Public Property GroupByCaption As String
    Public ReadOnly Property Images As New System.Collections.Generic.List(Of System.Drawing.Image)
    Public ReadOnly Property PreviewInfo As New PreviewInfo
    Public ReadOnly Property PrintInfo As New PrintInfo
    Public Property RecordSelectorWidth As Integer
    Public Property TabAction As TabActionEnum
    Public Property PropBag As String
End Class
