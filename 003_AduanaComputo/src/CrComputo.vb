Option Strict Off
Option Explicit On

''' <summary>
''' Typed wrapper over the CrComputo.rpt layout: the computer-equipment document printed by documentoComputo; its first subreport takes the vehicle list.
''' The .rpt was not shipped; the Crystal Reports stand-in shows the data and parameter values
''' the caller hands the report.
''' </summary>
Public Class CrComputo
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overrides Property ResourceName() As String
        Get
            Return "CrComputo.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
            ' Do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            Return "AduanaComputo.CrComputo.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property
End Class
