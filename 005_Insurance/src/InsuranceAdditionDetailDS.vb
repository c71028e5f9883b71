' Defines a typed DataSet with no tables or relations of its own, whose fixed settings are the
' hu-HU locale, case-insensitive comparison and enforced constraints. New instances get these
' settings from InitClass. A deserialized instance takes them instead from the schema stored in
' the serialization data, and reading XML replaces them with the incoming document's settings. Any
' tables arrive through Merge. InitVars holds no table references here, but it is still called
' after each such change and on a clone.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

<Serializable(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThrough(), _
 System.ComponentModel.ToolboxItem(True)> _
Public Class InsuranceAdditionDetailDS
    Inherits System.Data.DataSet

    Public Sub New()
        MyBase.New()
        Me.InitClass()
        Dim schemaChangedDelegate As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedDelegate
        AddHandler Me.Relations.CollectionChanged, schemaChangedDelegate
    End Sub

    ''' <summary>
    ''' Serialization constructor. When the stream carries an XmlSchema string, the dataset settings
    ''' and tables are rebuilt from it and merged in. Without one it falls back to the InitClass
    ''' defaults, and in both cases GetSerializationData then reads the stored content.
    ''' </summary>
    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            ' Merge with preserveChanges False and MissingSchemaAction.Add copies every table and
            ' column of the schema into this dataset, which starts out empty.
            Me.Merge(ds, False, MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.InitClass()
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedDelegate As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedDelegate
        AddHandler Me.Relations.CollectionChanged, schemaChangedDelegate
    End Sub

    Public Overrides Function Clone() As DataSet
        Dim cln As InsuranceAdditionDetailDS = CType(MyBase.Clone, InsuranceAdditionDetailDS)
        cln.InitVars()
        Return cln
    End Function

    ''' <summary>
    ''' Both this and ShouldSerializeRelations return False, so tables and relations are left out of
    ''' designer serialization.
    ''' </summary>
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
        ' Reset clears the existing contents first, so the read replaces earlier data instead of
        ' adding to it.
        Me.Reset()
        Dim ds As DataSet = New DataSet()
        ds.ReadXml(reader)
        Me.DataSetName = ds.DataSetName
        Me.Prefix = ds.Prefix
        Me.Namespace = ds.Namespace
        Me.Locale = ds.Locale
        Me.CaseSensitive = ds.CaseSensitive
        Me.EnforceConstraints = ds.EnforceConstraints
        Me.Merge(ds, False, MissingSchemaAction.Add)
        Me.InitVars()
    End Sub

    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        ' The stream must be rewound to 0 after writing, or XmlSchema.Read would start at the end
        ' and find nothing.
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
    End Function

    Friend Sub InitVars()
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "InsuranceAdditionDetailDS"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/InsuranceAdditionDetailDS.xsd"
        Me.Locale = New System.Globalization.CultureInfo("hu-HU")
        Me.CaseSensitive = False
        Me.EnforceConstraints = True
    End Sub

    ''' <summary>
    ''' Only removals trigger InitVars; additions to either collection are ignored.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub
End Class
