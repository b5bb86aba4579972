' Stand-in for iTextSharpSign.Extras of the outside iTextSharpSign library: what a signed PDF says
' about itself. Title, Subject, Keywords, Author, Creator and Producer go into the document's
' information; Reason, Location and Contact into its signature.
Public Class Extras
    Public Property Author As String
    Public Property Contact As String
    Public Property Creator As String
    Public Property Keywords As String
    Public Property Location As String
    Public Property Producer As String
    Public Property Reason As String
    Public Property Subject As String
    Public Property Title As String
End Class
