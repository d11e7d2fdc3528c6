' Defines a Telerik Reporting report whose constructor only runs InitializeComponent on creation.
Partial Public Class Report1
    Inherits Telerik.Reporting.Report
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
