Option Strict Off
Option Explicit On

Namespace Transport
''' <summary>
''' The LINQ to SQL context of the Transport database (its table dbo.Trasporti is TBLTrasporti),
''' connected through the program's connection string setting.
''' </summary>
<Global.System.Data.Linq.Mapping.DatabaseAttribute(Name:="Transport")> _
Partial Public Class DBTrasportiDataContext
    Inherits System.Data.Linq.DataContext

    Private Shared mappingSource As System.Data.Linq.Mapping.MappingSource = New Global.System.Data.Linq.Mapping.AttributeMappingSource()

    Public Sub New()
        MyBase.New(Global.My.MySettings.Default.TransportConnectionString, mappingSource)
    End Sub
End Class
End Namespace
