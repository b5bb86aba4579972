Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System

''' <summary>
''' Typed wrapper over the embedded report layout. The Crystal engine loads the layout by resource
''' name, so the .rpt has to stay embedded under the name that FullResourceName returns.
''' </summary>
Public Class CrIntensionDePago
    Inherits ReportClass
    
    Public Sub New()
        MyBase.New
    End Sub
    
    Public Overrides Property ResourceName() As String
        Get
            Return "CrIntensionDePago.rpt"
        End Get
        Set
            '''<summary>
            '''Do Nothing
            '''</summary>
            '''<remarks>
            '''You should not set the ResourceName for this report.
            '''</remarks>
        End Set
    End Property
    
    Public Overrides Property NewGenerator() As Boolean
        Get
            Return true
        End Get
        Set
            '''<summary>
            '''Do Nothing
            '''</summary>
            '''<remarks>
            '''You should not set the NewGenerator for this report.
            '''</remarks>
        End Set
    End Property
    
    Public Overrides Property FullResourceName() As String
        Get
            ' The name carries the VALMELIX namespace prefix. Renaming the namespace or the .rpt
            ' changes the embedded resource name, and this string has to change with it.
            Return "VALMELIX.CrIntensionDePago.rpt"
        End Get
        Set
            '''<summary>
            '''Do Nothing
            '''</summary>
            '''<remarks>
            '''You should not set the FullResourceName for this report.
            '''</remarks>
        End Set
    End Property
    
    ''' <summary>
    ''' Hidden from the designer's property grid and from serialization, so these section accessors
    ''' are never written into generated form code.
    ''' </summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden),  _
     System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Section1() As Section
        Get
            ' Sections are reached by position, with Section1 to Section5 mapping to indexes 0 to
            ' 4. Adding, removing or reordering sections in the .rpt shifts which section each
            ' property returns.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
    
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden),  _
     System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Section2() As Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
    
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden),  _
     System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Section3() As Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden),  _
     System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Section4() As Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden),  _
     System.ComponentModel.Browsable(false)>  _
    Public ReadOnly Property Section5() As Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
End Class
