Imports System.Xml
Imports System.Security.Cryptography
Imports System.Security.Cryptography.Xml
Imports System.IO

Namespace SignatureUtils
    ' class to generate and handle parameters and keys.
    Public Class XmlDSKeyGeneratorArgs
        ' Which key will be generated. It can be null.
        Private _key As RSA
        ''' <summary>
        ''' When left Nothing, GenerateKey creates a key and stores it back here.
        ''' </summary>
        Public Property Key() As RSA
            Get
                Return _key
            End Get
            Set(ByVal Value As RSA)
                _key = Value
            End Set
        End Property

        ' Whether to include private members of the key. Mandatory.
        Private _includePrivateMembers As Boolean
        Public Property IncludePrivateMembers() As Boolean
            Get
                Return _includePrivateMembers
            End Get
            Set(ByVal Value As Boolean)
                _includePrivateMembers = Value
            End Set
        End Property

        ' XML (with attached RSA key) that will hold the keyparams.
        Private _keyparDoc As XmlDocument
        Public Property KeyparDoc() As XmlDocument
            Get
                Return _keyparDoc
            End Get
            Set(ByVal Value As XmlDocument)
                _keyparDoc = Value
            End Set
        End Property
        ' XML (with attached RSA key) that will hold the RSA key we will generate.
        Private _publickeyDoc As XmlDocument
        Public Property PublickeyDoc() As XmlDocument
            Get
                Return _publickeyDoc
            End Get
            Set(ByVal Value As XmlDocument)
                _publickeyDoc = Value
            End Set
        End Property

        ''' <summary>
        ''' Defaults make GenerateKeypair fill KeyparDoc first and PublickeyDoc second.
        ''' </summary>
        Public Sub New()
            Key = Nothing
            Me.IncludePrivateMembers = True
            Me.KeyparDoc = New XmlDocument()
            Me.PublickeyDoc = New XmlDocument()
        End Sub
    End Class

    ' Class for generating keypair files.
    Public Class XmlDSKeyGenerator
        Private Sub New()
            ' hidden constructor so no instances can be created
        End Sub
        ' the private method that can generate both private and public key files
        Private Shared Sub GenerateKey(ByVal args As XmlDSKeyGeneratorArgs)

            ' Storing the new key back into args lets the second GenerateKey call reuse the same
            ' key pair instead of creating another one.
            If args.Key Is Nothing Then
                args.Key = RSA.Create()
            End If

            ' We need to keep the params because the saved key will not be saved in a string
            Dim keyparams As String = args.Key.ToXmlString(args.IncludePrivateMembers)
            ' Private XML goes to KeyparDoc and public-only XML to PublickeyDoc; LoadXml replaces
            ' whatever the document held before.
            If args.IncludePrivateMembers Then
                args.KeyparDoc.LoadXml(keyparams)
            Else
                args.PublickeyDoc.LoadXml(keyparams)
            End If
        End Sub

        Public Shared Sub GenerateKeypair(ByVal args As XmlDSKeyGeneratorArgs)
            ' First generate the private key
            GenerateKey(args)
            ' Must stay between the two calls: the first call, with IncludePrivateMembers True,
            ' fills KeyparDoc, and the second fills PublickeyDoc from the same key. Afterwards
            ' args is left with IncludePrivateMembers False. If the caller set it False
            ' beforehand, both calls write PublickeyDoc and KeyparDoc stays empty.
            args.IncludePrivateMembers = False
            ' Then generate the public key
            GenerateKey(args)
        End Sub
    End Class
End Namespace
