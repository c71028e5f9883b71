Imports System.Xml
Imports System.Security.Cryptography
Imports System.Security.Cryptography.Xml

Namespace SignatureUtils

    ''' <summary>
    ''' Static helper for signing an XML document with an RSA key and verifying the result.
    ''' </summary>
    Public Class XmlSignatureUtil
        Private Sub New()
            ' hidden constructor so no instances can be created
        End Sub

        ' takes a document and returns it as a signed document
        Public Overloads Shared Function Sign(ByVal doc As XmlDocument, ByVal key As RSA, ByVal dataObjectId As String) As XmlDocument
            ' The three-argument overload always preserves whitespace.
            Return XmlSignatureUtil.Sign(doc, key, dataObjectId, True)
        End Function

        ' takes a document and returns it as a signed document
        Public Overloads Shared Function Sign(ByVal doc As XmlDocument, ByVal key As RSA, ByVal dataObjectId As String, ByVal preserveWhitespace As Boolean) As XmlDocument
            ' Create a new SignedXml message.
            Dim signedXml As New SignedXml()

            ' Set the key used for signing the SignedXml object.
            signedXml.SigningKey = key

            ' Create a data object to hold the data to sign.
            Dim dataObject As New DataObject()
            ' The whole content of the input document is placed inside the signature's Object
            ' element, so the signature carries the data with it.
            dataObject.Data = doc.ChildNodes
            dataObject.Id = dataObjectId

            ' Add the data object to the signature.
            signedXml.AddObject(dataObject)

            ' Create a reference to be signed.
            Dim reference As New Reference()
            ' The reference targets the data object by its Id, so the signature covers only that
            ' Object and dataObjectId must be the same value set on it.
            reference.Uri = "#" + dataObjectId

            ' Add the reference to the SignedXml object.
            signedXml.AddReference(reference)

            ' Compute the signature.
            signedXml.ComputeSignature()

            ' Get the XML representation of the signature and save
            ' it to an XmlElement object.
            Dim xmlDigitalSignature As XmlElement = signedXml.GetXml()

            ' Convert it into a string
            Dim xmlDigitalSignatureString As String = xmlDigitalSignature.OuterXml

            ' Convert the signature back into an xml document 
            doc = New XmlDocument()
            ' The returned document is the Signature element alone, with the original data
            ' embedded in it.
            doc.PreserveWhitespace = preserveWhitespace
            doc.LoadXml(xmlDigitalSignatureString)

            ' Return the new signed document
            Return doc
        End Function

        ' checks signature with public part of key
        Public Shared Function CheckSignature(ByVal signedDoc As XmlDocument, ByVal publicKey As RSA) As Boolean
            ' Create a new SignedXml object.
            Dim signedXml As New SignedXml()

            ' Set the key used for checking the signature
            Dim keyinfo As New KeyInfo()
            keyinfo.AddClause(New RSAKeyValue(publicKey))
            signedXml.KeyInfo = keyinfo

            ' Have the SignedXml object load the signature
            Dim nodeList As XmlNodeList = signedDoc.GetElementsByTagName("Signature")
            ' Only the first element named Signature is read; if there is none, Item(0) is Nothing
            ' and LoadXml throws.
            signedXml.LoadXml(CType(nodeList.Item(0), XmlElement))

            ' Verification uses the key passed in, so a signature made with any other key returns
            ' False.
            Return signedXml.CheckSignature(publicKey)
        End Function
    End Class
End Namespace
