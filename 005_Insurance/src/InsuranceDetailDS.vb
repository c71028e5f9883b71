' Declares the InsuranceDetailDS typed DataSet. It defines no tables or relations and only fixes
' its own name, the hu-HU locale, case-insensitive comparison and enforced constraints. Tables
' reach it from outside through Merge, either from the schema stored in serialization data or from
' an XML document read by ReadXmlSerializable. The same handler is attached to the table and
' relation collections after either constructor, so removing an item calls InitVars, which has no
' body here.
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
Public Class InsuranceDetailDS
    Inherits System.Data.DataSet

    Public Sub New()
        MyBase.New()
        Me.InitClass()
        Dim schemaChangedDelegate As System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedDelegate
        AddHandler Me.Relations.CollectionChanged, schemaChangedDelegate
    End Sub

    Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
        MyBase.New()
        Dim strSchema As String = CStr(info.GetValue("XmlSchema", GetType(System.String)))
        ' A stored schema string takes priority over the defaults. Its dataset properties are
        ' copied across and its tables merged before the serialized data is read, and InitClass
        ' runs only when no schema is stored.
        If (Not (strSchema) Is Nothing) Then
            Dim ds As DataSet = New DataSet()
            ds.ReadXmlSchema(New XmlTextReader(New System.IO.StringReader(strSchema)))
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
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

    ''' <summary>
    ''' MyBase.Clone copies the structure without rows. The result is cast back to
    ''' InsuranceDetailDS, and InitVars runs again on the copy.
    ''' </summary>
    Public Overrides Function Clone() As DataSet
        Dim cln As InsuranceDetailDS = CType(MyBase.Clone, InsuranceDetailDS)
        cln.InitVars()
        Return cln
    End Function

    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    Protected Overrides Sub ReadXmlSerializable(ByVal reader As XmlReader)
        ' Everything already held is discarded, then the XML is read into a scratch DataSet whose
        ' settings and tables replace this one's.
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

    ''' <summary>
    ''' Round-trips the schema through a memory stream. Position is set back to 0 between the write
    ''' and the read, so the reader sees the whole schema.
    ''' </summary>
    Protected Overrides Function GetSchemaSerializable() As System.Xml.Schema.XmlSchema
        Dim stream As System.IO.MemoryStream = New System.IO.MemoryStream()
        Me.WriteXmlSchema(New XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return System.Xml.Schema.XmlSchema.Read(New XmlTextReader(stream), Nothing)
    End Function

    ''' <summary>
    ''' Empty because there are no typed table fields to refresh. It is still called from Clone,
    ''' from both deserializing paths and from SchemaChanged.
    ''' </summary>
    Friend Sub InitVars()
    End Sub

    Private Sub InitClass()
        Me.DataSetName = "InsuranceDetailDS"
        Me.Prefix = ""
        Me.Namespace = "http://www.tempuri.org/InsuranceDetailDS.xsd"
        Me.Locale = New System.Globalization.CultureInfo("hu-HU")
        Me.CaseSensitive = False
        Me.EnforceConstraints = True
    End Sub

    ''' <summary>
    ''' Reacts to removals only, by calling InitVars.
    ''' </summary>
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

End Class
