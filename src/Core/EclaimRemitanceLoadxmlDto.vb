Namespace Cylaza.Mediware.CAS.Core

    ''' <summary>What the remittance page hands to EClaimRemittanceBLL.LoaddummyXMLfile for one remittance advice file.</summary>
    Public Class EclaimRemitanceLoadxmlDto
        Public Property RecordCount As Integer
        ''' <summary>The header's transaction date and time as the file gives it (dd/MM/yyyy HH:mm).</summary>
        Public Property Transdate As String
        Public Property SenderID As String
        Public Property txtfilename As String
        Public Property txtsenderID As String
        Public Property UserID As String
        Public Property XMLDoc As XmlDocument
        ''' <summary>The header's transaction date.</summary>
        Public Property Trdate As Date
        ''' <summary>"Y" when the installation runs several hospitals.</summary>
        Public Property hosmulti As String
        ''' <summary>The signed-in hospital.</summary>
        Public Property MHcode As String
    End Class

End Namespace
