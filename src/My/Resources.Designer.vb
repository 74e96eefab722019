'------------------------------------------------------------------------------
' The images of Resources.resx (blank placeholders), stored as PNG bytes so that the resources
' build without binary serialization, and handed out as bitmaps.
'------------------------------------------------------------------------------

Option Strict On
Option Explicit On

Namespace My.Resources

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()>  _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Resources", GetType(Resources).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property

        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property

        Private Function GetBitmap(ByVal name As String) As Global.System.Drawing.Bitmap
            Dim obj As Object = ResourceManager.GetObject(name, resourceCulture)
            Return New Global.System.Drawing.Bitmap(New Global.System.IO.MemoryStream(CType(obj, Byte())))
        End Function

        Friend ReadOnly Property FolderClosed() As System.Drawing.Bitmap
            Get
                Return GetBitmap("FolderClosed")
            End Get
        End Property

        Friend ReadOnly Property FolderOpen() As System.Drawing.Bitmap
            Get
                Return GetBitmap("FolderOpen")
            End Get
        End Property

        Friend ReadOnly Property GrayFolderClosed() As System.Drawing.Bitmap
            Get
                Return GetBitmap("GrayFolderClosed")
            End Get
        End Property
    End Module
End Namespace
