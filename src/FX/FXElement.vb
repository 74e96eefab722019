Namespace FX
''' <summary>
''' Extends XElement with five string values held in plain fields, not in the XML tree, so they are
''' not written out when the element is serialized.
''' </summary>
Friend Class FXElement
    Inherits System.Xml.Linq.XElement
    Protected _id As String
    Protected _id2 As String
    Protected _parentId As String 'ヘッダID
    Protected _order As String 'ミ笠の子要素順序フィールド
    Protected _group As String 'テーブル子要素区分フィールド

    ''' <summary>
    ''' Both constructors set every field to "0", so no getter returns Nothing even if its setter is
    ''' never called.
    ''' </summary>
    Sub New(ns As System.Xml.Linq.XNamespace,elementName As String)
        MyBase.New(ns + elementName)
        _id = "0"
        _id2 = "0"
        _parentId = "0"
        _order = "0"
        _group = "0"
    End Sub
    Sub New(ns As System.Xml.Linq.XNamespace, elementName As String, content As String)
        ' content becomes the element's text, e.g. elementName "Name" and content "abc" give an
        ' element whose Value is "abc".
        MyBase.New(ns + elementName, content)
        _id = "0"
        _id2 = "0"
        _parentId = "0"
        _order = "0"
        _group = "0"
    End Sub

    Property ID As String
        Get
            Return _id
        End Get
        Set(value As String)
            ' VB string "=" treats Nothing as equal to "", so both an empty string and Nothing are
            ' stored as "0"; the other setters work the same way.
            If value = "" Then
                _id = "0"
            Else
                _id = value
            End If
        End Set
    End Property

    Property ID2 As String
        Get
            Return _id2
        End Get
        Set(value As String)
            If value = "" Then
                _id2 = "0"
            Else
                _id2 = value
            End If
        End Set
    End Property

    Property ParentID As String
        Get
            Return _parentId
        End Get
        Set(value As String)
            If value = "" Then
                _parentId = "0"
            Else
                _parentId = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Line reads and writes _order.
    ''' </summary>
    Property Line As String
        Get
            Return _order
        End Get
        Set(value As String)
            If value = "" Then
                _order = "0"
            Else
                _order = value
            End If
        End Set
    End Property
    ''' <summary>
    ''' Kubun reads and writes _group.
    ''' </summary>
    Property Kubun As String
        Get
            Return _group
        End Get
        Set(value As String)
            If value = "" Then
                _group = "0"
            Else
                _group = value
            End If
        End Set
    End Property
End Class
End Namespace
