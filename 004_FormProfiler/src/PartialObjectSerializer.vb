' Saves chosen public members of a grid's columns, a form or any object as attribute strings in a
' small XML document, and later writes them back by reflection. Each SaveState builds one root
' element, reads every named member through GetPropValue and CreateXMLAttribute, and returns the
' text written by an XmlWriter. Each LoadState parses that text, finds the matching element and
' passes each attribute to SetPropValue, which converts it with String2Any to the member's type.
' Load errors are swallowed, so bad data leaves the target unchanged or only partly restored.
Imports System.Xml
Imports System.Reflection
Imports System.Text

Public Class PartialObjectSerializer

    Private Class POS_Exception
        Inherits Exception

        Dim _Message As String

        ''' <summary>
        ''' The message is fixed when the exception is built and never changes.
        ''' </summary>
        Public Overrides ReadOnly Property Message() As String
            Get
                Return _Message
            End Get
        End Property

        Sub New(ByVal Message As String)
            Me._Message = Message
        End Sub
    End Class

#Region "Members"

    ''' <summary>
    ''' Writes one element per column, named after the column's Name. For example, a column "Price"
    ''' at display index 2, width 80 and visible becomes &lt;Price DisplayIndex="2" Width="80"
    ''' Visible="True" /&gt; under &lt;Columns&gt;.
    ''' </summary>
    Public Shared Function SaveState(ByVal ThisDGV As DataGridView) As String
        Dim Xd As New XmlDocument
        Dim RootNode As XmlNode, ColNode As XmlNode
        RootNode = Xd.CreateNode(XmlNodeType.Element, "", "Columns", "")
        Xd.AppendChild(RootNode)

        Dim Col As DataGridViewColumn
        For Each Col In ThisDGV.Columns
            ColNode = Xd.CreateNode(XmlNodeType.Element, "", Col.Name, "")
            ColNode.Attributes.Append(CreateXMLAttribute(Xd, Col, "DisplayIndex"))
            ColNode.Attributes.Append(CreateXMLAttribute(Xd, Col, "Width"))
            ColNode.Attributes.Append(CreateXMLAttribute(Xd, Col, "Visible"))
            RootNode.AppendChild(ColNode)
        Next

        Dim SB As New StringBuilder
        Dim xw As XmlWriter = XmlWriter.Create(SB)
        Xd.Save(xw)
        Return SB.ToString
    End Function

    ''' <summary>
    ''' Settings are applied only when exactly one element matches a column's name. Columns missing
    ''' from the data, or matched twice, keep their settings. The first exception ends the loop
    ''' silently, so columns already handled keep their new values.
    ''' </summary>
    Public Shared Sub LoadState(ByRef SerData As String, ByRef DGV As DataGridView)
        Dim Xd As New XmlDocument
        ' Clearing the resolver stops the parser from loading any external resources the text
        ' refers to.
        Xd.XmlResolver = Nothing
        Try
            Xd.LoadXml(SerData)
            Dim Col As DataGridViewColumn
            For Each Col In DGV.Columns
                Dim ColNodes As XmlNodeList = Xd.SelectNodes("Columns/" & Col.Name)
                If ColNodes.Count = 1 Then
                    Dim Att As XmlAttribute
                    For Each Att In ColNodes(0).Attributes
                        SetPropValue(Col, Att)
                    Next
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Each requested name becomes an attribute on an element named after the form. For example,
    ''' ("Width", "Height") gives &lt;Form1 Width="640" Height="480" /&gt;.
    ''' </summary>
    Public Shared Function SaveState(ByVal ThisForm As Form, ByVal ParamArray ParamsToSave() As String) As String
        Dim Xd As New XmlDocument

        Dim RootNode As XmlNode = Xd.CreateNode(XmlNodeType.Element, "", ThisForm.Name, "")
        Xd.AppendChild(RootNode)

        Dim Param As String
        For Each Param In ParamsToSave
            RootNode.Attributes.Append(CreateXMLAttribute(Xd, ThisForm, Param))
        Next

        Dim SB As New StringBuilder
        Dim xw As XmlWriter = XmlWriter.Create(SB)
        Xd.Save(xw)
        Return SB.ToString
    End Function

    Public Shared Sub LoadState(ByRef SerData As String, ByRef ThisForm As Form)
        Dim Xd As New XmlDocument
        Xd.XmlResolver = Nothing
        Try
            Xd.LoadXml(SerData)

            ' If no top-level element carries the form's name, FormNode(0) gives no node, and the
            ' exception this raises is caught below. The form is left unchanged.
            Dim FormNode As XmlNodeList = Xd.SelectNodes(ThisForm.Name)

            'parameters
            Dim XmlAtt As XmlAttribute
            For Each XmlAtt In FormNode(0).Attributes
                SetPropValue(ThisForm, XmlAtt)
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Saves every public non-indexed property of the given type, reading the values from the
    ''' object.
    ''' </summary>
    Public Shared Function SaveState(ByVal Name As String, ByVal ThisObject As Object, ByVal ThisSignature As Type) As String
        Return SaveState(Name, ThisObject, EnumProps(ThisSignature))
    End Function

    ''' <summary>
    ''' Member names are separated by semicolons, as in "Width;Height". An empty entry, such as one
    ''' left by a trailing ";", names no member and makes the save throw.
    ''' </summary>
    Public Shared Function SaveState(ByVal Name As String, ByVal ThisObject As Object, ByVal Members As String) As String
        Return SaveState(Name, ThisObject, Members.Split(";"c))
    End Function

    Public Shared Function SaveState(ByVal Name As String, ByVal ThisObject As Object, ByVal Members() As String) As String
        Dim Xd As New XmlDocument

        Dim RootNode As XmlNode = Xd.CreateNode(XmlNodeType.Element, "", Name, "")
        Xd.AppendChild(RootNode)

        Dim Member As String
        For Each Member In Members
            RootNode.Attributes.Append(CreateXMLAttribute(Xd, ThisObject, Member))
        Next

        Dim SB As New StringBuilder
        Dim xw As XmlWriter = XmlWriter.Create(SB)
        Xd.Save(xw)
        Return SB.ToString
    End Function

    ''' <summary>
    ''' Null or empty data returns at once. The root element is taken as the second child node,
    ''' after the XML declaration that SaveState's writer puts first.
    ''' </summary>
    Public Shared Sub LoadState(ByRef SerData As String, ByRef ThisObj As Object)
        If String.IsNullOrEmpty(SerData) Then Exit Sub
        Dim Xd As New XmlDocument
        Xd.XmlResolver = Nothing
        Try
            Xd.LoadXml(SerData)

            Dim Objnode As XmlNodeList = Xd.ChildNodes
            Dim XmlAtt As XmlAttribute
            For Each XmlAtt In Objnode(1).Attributes
                SetPropValue(ThisObj, XmlAtt)
            Next
        Catch ex As POS_Exception
            ' Only this exception type reaches the caller. All others are ignored.
            Throw ex
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "Reflection"

    Private Shared Function CreateXMLAttribute(ByRef XDoc As XmlDocument, ByRef Obj As Object, ByVal PropName As String) As XmlAttribute
        Dim XmlAtt As XmlAttribute = XDoc.CreateAttribute(PropName)
        ' CStr turns a Nothing value into an empty string.
        XmlAtt.Value = CStr(GetPropValue(Obj, PropName))
        Return XmlAtt
    End Function

    Private Shared Function EnumProps(ByRef T As Type) As String()
        ' This lists public properties only, including read-only ones but not indexed ones. Fields
        ' are not listed.
        Dim Members() As MemberInfo = T.GetProperties.Where(Function(P) P.GetIndexParameters.Length = 0).ToArray
        Dim I As Integer
        ' A type with no listed properties gives a bound of -1, which makes an empty array.
        Dim Names(Members.Length - 1) As String
        For I = 0 To Members.Length - 1
            Names(I) = Members(I).Name
        Next
        Return Names
    End Function

    ''' <summary>
    ''' The first public member with the name decides how the value is read. Methods and other kinds
    ''' give Nothing. A name with no match makes Members(0) throw.
    ''' </summary>
    Private Shared Function GetPropValue(ByRef Obj As Object, ByVal PropName As String) As Object
        Dim ObjType As Type = Obj.GetType
        Dim Members() As System.Reflection.MemberInfo = ObjType.GetMember(PropName)

        Dim memFld As FieldInfo
        Dim memPrp As PropertyInfo
        Select Case Members(0).MemberType
            Case System.Reflection.MemberTypes.Field
                memFld = CType(Members(0), FieldInfo)
                Return memFld.GetValue(Obj)
            Case System.Reflection.MemberTypes.Property
                memPrp = CType(Members(0), PropertyInfo)
                Return memPrp.GetValue(Obj, Nothing)
            Case Else
                Return Nothing
        End Select
    End Function

    Private Shared Sub SetPropValue(ByRef Obj As Object, ByVal XMLAtt As XmlNode)
        Dim ObjType As Type = Obj.GetType
        Dim Members() As System.Reflection.MemberInfo = ObjType.GetMember(XMLAtt.Name)
        ' Attribute names with no matching member are skipped, so data holding extra members still
        ' loads.
        If Members.Length = 0 Then Exit Sub

        Dim memFld As FieldInfo
        Dim memPrp As PropertyInfo
        Select Case Members(0).MemberType
            Case System.Reflection.MemberTypes.Field
                memFld = CType(Members(0), FieldInfo)
                memFld.SetValue(Obj, String2Any(XMLAtt.Value, memFld.FieldType))
            Case System.Reflection.MemberTypes.Property
                memPrp = CType(Members(0), PropertyInfo)
                ' A read-only property, saved with the others, is not set back.
                If memPrp.CanWrite Then memPrp.SetValue(Obj, String2Any(XMLAtt.Value, memPrp.PropertyType), Nothing)
        End Select
    End Sub

    ''' <summary>
    ''' Types are matched by short name only. For example, "80" for an Int32 gives CInt 80, and
    ''' "True" for a Boolean gives True. Enum text must be numeric for CLng to accept it.
    ''' </summary>
    Private Shared Function String2Any(ByRef S As String, ByRef DestType As Type) As Object
        If DestType.IsEnum Then
            Return System.Enum.ToObject(DestType, CLng(S))
        End If

        Select Case DestType.Name
            Case GetType(String).Name
                Return S
            Case GetType(Int32).Name
                Return CInt(S)
            Case GetType(Int64).Name
                Return CLng(S)
            Case GetType(Boolean).Name
                Return CBool(S)
            Case GetType(Byte).Name
                Return CByte(S)
            Case Else
                ' For any other type the user sees a message, and the member is then set to
                ' Nothing.
                MsgBox("PartialObjectSerializer: Unable to cast from string to " & DestType.Name)
                Return Nothing
        End Select
    End Function

#End Region

End Class
