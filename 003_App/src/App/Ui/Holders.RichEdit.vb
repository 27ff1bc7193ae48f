' Each class here stands for one .NET, VB-runtime or DevExpress member that the document editor
' (RichEditRibbonForm) calls through it. Instance members take their target first.

Namespace App.Ui

    ''' <summary>AddHandler Form.FormClosing.</summary>
    Friend NotInheritable Class InstanceHolder1312
        Public Shared Sub cc1a9f521ca525accf964cb88b2f40d26(ByVal target As Form, ByVal handler As FormClosingEventHandler)
            AddHandler target.FormClosing, handler
        End Sub
    End Class

    ''' <summary>AddHandler Form.Load.</summary>
    Friend NotInheritable Class InstanceHolder0523
        Public Shared Sub cc1a9f521ca525accf964cb88b2f40d26(ByVal target As Form, ByVal handler As EventHandler)
            AddHandler target.Load, handler
        End Sub
    End Class

    ''' <summary>The base form's Dispose(Boolean), called non-virtually as MyBase.Dispose would be.</summary>
    Friend NotInheritable Class InstanceHolder0613
        Public Shared Sub cc1a9f521ca525accf964cb88b2f40d26(ByVal target As Form, ByVal disposing As Boolean)
            Dim baseType As Type = target.GetType().BaseType
            Dim method = baseType.GetMethod("Dispose", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic, Nothing, {GetType(Boolean)}, Nothing)
            Dim caller As New Reflection.Emit.DynamicMethod("BaseDispose", Nothing, {GetType(Form), GetType(Boolean)}, baseType, True)
            Dim il = caller.GetILGenerator()
            il.Emit(Reflection.Emit.OpCodes.Ldarg_0)
            il.Emit(Reflection.Emit.OpCodes.Ldarg_1)
            il.Emit(Reflection.Emit.OpCodes.Call, method)
            il.Emit(Reflection.Emit.OpCodes.Ret)
            CType(caller.CreateDelegate(GetType(Action(Of Form, Boolean))), Action(Of Form, Boolean))(target, disposing)
        End Sub
    End Class

    ''' <summary>IContainer.Dispose().</summary>
    Friend NotInheritable Class StaticHolder140
        Public Shared Sub c6df41b592b0e1dbef64d23ab8ca0f2eb(ByVal target As System.ComponentModel.IContainer)
            target.Dispose()
        End Sub
    End Class

    ''' <summary>SpellChecker.ParentContainer = value.</summary>
    Friend NotInheritable Class StaticHolder149
        Public Shared Sub Invoke(ByVal target As Object, ByVal value As Object)
            target.ParentContainer = value
        End Sub
        Public Shared Sub c6df41b592b0e1dbef64d23ab8ca0f2eb(ByVal target As Object, ByVal value As Object)
            Invoke(target, value)
        End Sub
    End Class

    ''' <summary>TextEdit.Text = value.</summary>
    Friend NotInheritable Class StaticHolder023
        Public Shared Sub c6df41b592b0e1dbef64d23ab8ca0f2eb(ByVal target As Object, ByVal value As String)
            target.Text = value
        End Sub
    End Class

    ''' <summary>Skin registration before the form is built (SkinManager.EnableFormSkins). The stand-in forms
    ''' have no skins, so there is nothing to register.</summary>
    Friend NotInheritable Class StaticHolder096
        Public Shared Sub Run()
        End Sub
    End Class

    ''' <summary>Registration of the extra skins for the skins gallery (BonusSkins.Register). The stand-in has
    ''' no skins, so there is nothing to register.</summary>
    Friend NotInheritable Class SharedHolder65
        Public Shared Sub Run()
        End Sub
    End Class

    ''' <summary>Filling of the skins gallery item with the skins (SkinHelper.InitSkinGallery(item, useCustomSkins)).
    ''' The stand-in forms have no skins, so there is nothing to fill.</summary>
    Friend NotInheritable Class ValueHolder051
        Public Shared Sub Run(ByVal target As Object, ByVal value As Boolean)
        End Sub
    End Class

    ''' <summary>AddHandler RichEditControl.StartHeaderFooterEditing.</summary>
    Friend NotInheritable Class ValueHolder068
        Public Shared Sub Invoke(ByVal target As DevExpress.XtraRichEdit.RichEditControl, ByVal handler As DevExpress.XtraRichEdit.HeaderFooterEditingEventHandler)
            AddHandler target.StartHeaderFooterEditing, handler
        End Sub
    End Class

    ''' <summary>AddHandler RichEditControl.FinishHeaderFooterEditing.</summary>
    Friend NotInheritable Class InstanceHolder46
        Public Shared Sub Invoke(ByVal target As DevExpress.XtraRichEdit.RichEditControl, ByVal handler As DevExpress.XtraRichEdit.HeaderFooterEditingEventHandler)
            AddHandler target.FinishHeaderFooterEditing, handler
        End Sub
    End Class

    ''' <summary>AddHandler RichEditControl.ContentChanged.</summary>
    Friend NotInheritable Class InstanceHolder1452
        Public Shared Sub Invoke(ByVal target As DevExpress.XtraRichEdit.RichEditControl, ByVal handler As EventHandler)
            AddHandler target.ContentChanged, handler
        End Sub
    End Class

    ''' <summary>BarItem.Enabled = value.</summary>
    Friend NotInheritable Class StaticHolder026
        Public Shared Sub Invoke(ByVal target As Object, ByVal value As Boolean)
            target.Enabled = value
        End Sub
    End Class

    ''' <summary>RichEditControl.CanUndo.</summary>
    Friend NotInheritable Class SingletonHolder07
        Public Shared Function Invoke(ByVal target As DevExpress.XtraRichEdit.RichEditControl) As Boolean
            Return target.CanUndo
        End Function
    End Class

    ''' <summary>RichEditControl.CanRedo.</summary>
    Friend NotInheritable Class ValueHolder133
        Public Shared Function Invoke(ByVal target As DevExpress.XtraRichEdit.RichEditControl) As Boolean
            Return target.CanRedo
        End Function
    End Class

    ''' <summary>RichEditControl.Document.</summary>
    Friend NotInheritable Class SingletonHolder113
        Public Shared Function Invoke(ByVal target As DevExpress.XtraRichEdit.RichEditControl) As DevExpress.XtraRichEdit.API.Native.Document
            Return target.Document
        End Function
    End Class

    ''' <summary>RichEditControl.Text.</summary>
    Friend NotInheritable Class InstanceHolder148
        Public Shared Function Invoke(ByVal target As DevExpress.XtraRichEdit.RichEditControl) As String
            Return target.Text
        End Function
    End Class

    ''' <summary>Document.CaretPosition.</summary>
    Friend NotInheritable Class InstanceHolder010
        Public Shared Function Invoke(ByVal target As DevExpress.XtraRichEdit.API.Native.Document) As DevExpress.XtraRichEdit.API.Native.DocumentPosition
            Return target.CaretPosition
        End Function
    End Class

    ''' <summary>Document.InsertText(position, text).</summary>
    Friend NotInheritable Class StaticHolder139
        Public Shared Function Invoke(ByVal target As DevExpress.XtraRichEdit.API.Native.Document, ByVal position As DevExpress.XtraRichEdit.API.Native.DocumentPosition, ByVal text As String) As DevExpress.XtraRichEdit.API.Native.DocumentRange
            Return target.InsertText(position, text)
        End Function
    End Class

    ''' <summary>ListBoxControl.SelectedItem.</summary>
    Friend NotInheritable Class InstanceHolder48
        Public Shared Function Invoke(ByVal target As ListBox) As Object
            Return target.SelectedItem
        End Function
    End Class

    ''' <summary>New Dictionary(Of String, String).</summary>
    Friend NotInheritable Class SharedHolder08
        Public Shared Function [Call]() As Dictionary(Of String, String)
            Return New Dictionary(Of String, String)()
        End Function
    End Class

    ''' <summary>DockPanel.Visibility = value.</summary>
    Friend NotInheritable Class StaticHolder098
        Public Shared Sub Invoke(ByVal target As DevExpress.XtraBars.Docking.DockPanel, ByVal value As DevExpress.XtraBars.Docking.DockVisibility)
            target.Visibility = value
        End Sub
    End Class

    ''' <summary>Document.FindAll(text, options).</summary>
    Friend NotInheritable Class InstanceHolder1083
        Public Shared Function Invoke(ByVal target As DevExpress.XtraRichEdit.API.Native.Document, ByVal text As String, ByVal options As DevExpress.XtraRichEdit.API.Native.SearchOptions) As DevExpress.XtraRichEdit.API.Native.DocumentRange()
            Return target.FindAll(text, options)
        End Function
    End Class

    ''' <summary>Document.BeginUpdateCharacters(range).</summary>
    Friend NotInheritable Class InstanceHolder0893
        Public Shared Function Invoke(ByVal target As DevExpress.XtraRichEdit.API.Native.Document, ByVal range As DevExpress.XtraRichEdit.API.Native.DocumentRange) As DevExpress.XtraRichEdit.API.Native.CharacterProperties
            Return target.BeginUpdateCharacters(range)
        End Function
    End Class

    ''' <summary>CharacterProperties.BackColor = value.</summary>
    Friend NotInheritable Class InstanceHolder1224
        Public Shared Sub Invoke(ByVal target As DevExpress.XtraRichEdit.API.Native.CharacterProperties, ByVal value As Color?)
            target.BackColor = value
        End Sub
    End Class

    ''' <summary>A Color as a Nullable(Of Color).</summary>
    Friend NotInheritable Class InstanceHolder0163
        Public Shared Function [Call](ByVal value As Color) As Color?
            Return value
        End Function
    End Class

    ''' <summary>Color.Yellow, the highlight of the placeholders found.</summary>
    Friend NotInheritable Class SingletonHolder121
        Public Shared Function [Call]() As Color
            Return Color.Yellow
        End Function
    End Class

    ''' <summary>Document.EndUpdateCharacters(properties).</summary>
    Friend NotInheritable Class SingletonHolder06
        Public Shared Sub Invoke(ByVal target As DevExpress.XtraRichEdit.API.Native.Document, ByVal properties As DevExpress.XtraRichEdit.API.Native.CharacterProperties)
            target.EndUpdateCharacters(properties)
        End Sub
    End Class

    ''' <summary>Document.ReplaceAll(find, replaceWith, options).</summary>
    Friend NotInheritable Class StaticHolder119
        Public Shared Function Invoke(ByVal target As DevExpress.XtraRichEdit.API.Native.Document, ByVal find As String, ByVal replaceWith As String, ByVal options As DevExpress.XtraRichEdit.API.Native.SearchOptions) As Integer
            Return target.ReplaceAll(find, replaceWith, options)
        End Function
    End Class

    ''' <summary>Debugger.IsAttached: the picture swap and the spreadsheet branch run only under a debugger.</summary>
    Friend NotInheritable Class InstanceHolder0882
        Public Shared Function [Call]() As Boolean
            Return Debugger.IsAttached
        End Function
    End Class

    ''' <summary>Document.Shapes.Get(range): the shapes within a range.</summary>
    Friend NotInheritable Class StaticHolder003
        Public Shared Function Invoke(ByVal target As DevExpress.XtraRichEdit.API.Native.SubDocument, ByVal range As DevExpress.XtraRichEdit.API.Native.DocumentRange) As List(Of DevExpress.XtraRichEdit.API.Native.Shape)
            Return target.Shapes.Get(range)
        End Function
    End Class

    ''' <summary>SubDocument.Range.</summary>
    Friend NotInheritable Class ProtectedInstanceHolder03
        Public Shared Function Invoke(ByVal target As DevExpress.XtraRichEdit.API.Native.SubDocument) As DevExpress.XtraRichEdit.API.Native.DocumentRange
            Return target.Range
        End Function
    End Class

    ''' <summary>Shape.TextBox.</summary>
    Friend NotInheritable Class StaticHolder103
        Public Shared Function Invoke(ByVal target As DevExpress.XtraRichEdit.API.Native.Shape) As DevExpress.XtraRichEdit.API.Native.ShapeTextBox
            Return target.TextBox
        End Function
    End Class

    ''' <summary>TextBox.Document of a shape.</summary>
    Friend NotInheritable Class SingletonHolder041
        Public Shared Function Invoke(ByVal target As DevExpress.XtraRichEdit.API.Native.ShapeTextBox) As DevExpress.XtraRichEdit.API.Native.SubDocument
            Return target.Document
        End Function
    End Class

    ''' <summary>SubDocument.GetText(range).</summary>
    Friend NotInheritable Class InstanceHolder1523
        Public Shared Function Invoke(ByVal target As DevExpress.XtraRichEdit.API.Native.SubDocument, ByVal range As DevExpress.XtraRichEdit.API.Native.DocumentRange) As String
            Return target.GetText(range)
        End Function
    End Class

    ''' <summary>Image.FromFile(path).</summary>
    Friend NotInheritable Class StaticHolder039
        Public Shared Function [Call](ByVal path As String) As Image
            Return Image.FromFile(path)
        End Function
    End Class

    ''' <summary>Document.CreatePosition(offset).</summary>
    Friend NotInheritable Class InstanceHolder0453
        Public Shared Function Invoke(ByVal target As DevExpress.XtraRichEdit.API.Native.SubDocument, ByVal offset As Integer) As DevExpress.XtraRichEdit.API.Native.DocumentPosition
            Return target.CreatePosition(offset)
        End Function
    End Class

    ''' <summary>Document.Shapes.InsertPicture(position, image).</summary>
    Friend NotInheritable Class SingletonHolder38
        Public Shared Function Invoke(ByVal target As DevExpress.XtraRichEdit.API.Native.SubDocument, ByVal position As DevExpress.XtraRichEdit.API.Native.DocumentPosition, ByVal picture As Image) As DevExpress.XtraRichEdit.API.Native.Shape
            Return target.Shapes.InsertPicture(position, picture)
        End Function
    End Class

    ''' <summary>Shape.Size = value.</summary>
    Friend NotInheritable Class InstanceHolder0272
        Public Shared Sub Invoke(ByVal target As DevExpress.XtraRichEdit.API.Native.Shape, ByVal value As SizeF)
            target.Size = value
        End Sub
    End Class

    ''' <summary>Shape.Size.</summary>
    Friend NotInheritable Class InstanceHolder0873
        Public Shared Function Invoke(ByVal target As DevExpress.XtraRichEdit.API.Native.Shape) As SizeF
            Return target.Size
        End Function
    End Class

    ''' <summary>SizeF.Width.</summary>
    Friend NotInheritable Class InstanceHolder121
        Public Shared Function [Call](ByVal value As SizeF) As Single
            Return value.Width
        End Function
    End Class

    ''' <summary>SizeF.Height.</summary>
    Friend NotInheritable Class SharedHolder41
        Public Shared Function [Call](ByVal value As SizeF) As Single
            Return value.Height
        End Function
    End Class

    ''' <summary>Shape.TextWrapping = value.</summary>
    Friend NotInheritable Class SingletonHolder058
        Public Shared Sub Invoke(ByVal target As DevExpress.XtraRichEdit.API.Native.Shape, ByVal value As Integer)
            target.TextWrapping = value
        End Sub
    End Class

    ''' <summary>Shape.ZOrder = value.</summary>
    Friend NotInheritable Class ProtectedInstanceHolder15
        Public Shared Sub Invoke(ByVal target As DevExpress.XtraRichEdit.API.Native.Shape, ByVal value As Integer)
            target.ZOrder = value
        End Sub
    End Class

    ''' <summary>Shape.RelativeHorizontalPosition = value.</summary>
    Friend NotInheritable Class InstanceHolder1423
        Public Shared Sub Invoke(ByVal target As DevExpress.XtraRichEdit.API.Native.Shape, ByVal value As Integer)
            target.RelativeHorizontalPosition = value
        End Sub
    End Class

    ''' <summary>Shape.RelativeHorizontalPosition.</summary>
    Friend NotInheritable Class ValueHolder112
        Public Shared Function Invoke(ByVal target As DevExpress.XtraRichEdit.API.Native.Shape) As Integer
            Return target.RelativeHorizontalPosition
        End Function
    End Class

    ''' <summary>Shape.RelativeVerticalPosition = value.</summary>
    Friend NotInheritable Class StaticHolder015
        Public Shared Sub Invoke(ByVal target As DevExpress.XtraRichEdit.API.Native.Shape, ByVal value As Integer)
            target.RelativeVerticalPosition = value
        End Sub
    End Class

    ''' <summary>Shape.RelativeVerticalPosition.</summary>
    Friend NotInheritable Class SingletonHolder034
        Public Shared Function Invoke(ByVal target As DevExpress.XtraRichEdit.API.Native.Shape) As Integer
            Return target.RelativeVerticalPosition
        End Function
    End Class

    ''' <summary>Shape.Offset = value.</summary>
    Friend NotInheritable Class ValueHolder147
        Public Shared Sub Invoke(ByVal target As DevExpress.XtraRichEdit.API.Native.Shape, ByVal value As PointF)
            target.Offset = value
        End Sub
    End Class

    ''' <summary>Shape.Offset.</summary>
    Friend NotInheritable Class SingletonHolder101
        Public Shared Function Invoke(ByVal target As DevExpress.XtraRichEdit.API.Native.Shape) As PointF
            Return target.Offset
        End Function
    End Class

End Namespace
