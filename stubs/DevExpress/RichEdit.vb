' Stand-in for DevExpress: the rich text editor (DevExpress.XtraRichEdit), its document API and its ribbon
' command items. DevExpress is not served anywhere reachable. RichEditControl rests on RichTextBox and its
' Document reads and edits the box's text; the ribbon pages, groups and command items are plain components
' that keep what is set on them.
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraRichEdit.API.Native

Namespace DevExpress.XtraRichEdit

    Public Delegate Sub HeaderFooterEditingEventHandler(sender As Object, e As HeaderFooterEditingEventArgs)

    Public Class HeaderFooterEditingEventArgs
        Inherits EventArgs
    End Class

    Public Class RichEditUnhandledExceptionEventArgs
        Inherits EventArgs
        Public Sub New(exception As Exception)
            Me.Exception = exception
        End Sub
        Public ReadOnly Property Exception As Exception
        Public Property Handled As Boolean
    End Class

    ''' <summary>A rich text editor on RichTextBox; its Document reads and edits the box's text.</summary>
    Public Class RichEditControl
        Inherits RichTextBox
        Public ReadOnly Property Document As Document
        ''' <summary>Raised as editing enters and leaves a page header or footer. A RichTextBox has no
        ''' pages, so these are never raised.</summary>
        Public Event StartHeaderFooterEditing As HeaderFooterEditingEventHandler
        Public Event FinishHeaderFooterEditing As HeaderFooterEditingEventHandler
        Public Event ContentChanged As EventHandler
        ''' <summary>Raised when saving the document fails; unless a handler sets Handled, the error is thrown on.</summary>
        Public Event UnhandledException(sender As Object, e As RichEditUnhandledExceptionEventArgs)

        Public Sub New()
            Document = New Document(Me)
        End Sub

        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            RaiseEvent ContentChanged(Me, e)
        End Sub

        ''' <summary>Saves the document as rich text to a file that the user picks.</summary>
        Public Sub SaveDocument()
            Using dialog As New SaveFileDialog() With {.Filter = "Rich Text Format (*.rtf)|*.rtf"}
                If dialog.ShowDialog() = DialogResult.OK Then
                    Try
                        SaveFile(dialog.FileName)
                        Modified = False
                    Catch ex As Exception
                        Dim args As New RichEditUnhandledExceptionEventArgs(ex)
                        RaiseEvent UnhandledException(Me, args)
                        If Not args.Handled Then Throw
                    End Try
                End If
            End Using
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraRichEdit.API.Native

    <Flags>
    Public Enum SearchOptions
        None = 0
        CaseSensitive = 1
        WholeWord = 2
    End Enum

    Public Class DocumentPosition
        Private ReadOnly _offset As Integer
        Public Sub New(offset As Integer)
            _offset = offset
        End Sub
        Public Function ToInt() As Integer
            Return _offset
        End Function
    End Class

    Public Class DocumentRange
        Public Sub New(start As Integer, length As Integer)
            Me.Start = New DocumentPosition(start)
            Me.Length = length
        End Sub
        Public ReadOnly Property Start As DocumentPosition
        Public ReadOnly Property Length As Integer
    End Class

    ''' <summary>Character formatting of a range, applied by Document.EndUpdateCharacters.</summary>
    Public Class CharacterProperties
        Public Sub New(range As DocumentRange)
            Me.Range = range
        End Sub
        Public ReadOnly Property Range As DocumentRange
        Public Property BackColor As Color?
    End Class

    ''' <summary>A text of its own: a text box's (which nothing here fills), or (as Document) the editor's.</summary>
    Public Class SubDocument
        Protected Overridable ReadOnly Property Text As String
            Get
                Return ""
            End Get
        End Property
        Public ReadOnly Property Shapes As New ShapeCollection()

        Public ReadOnly Property Range As DocumentRange
            Get
                Return New DocumentRange(0, Text.Length)
            End Get
        End Property

        Public Function GetText(range As DocumentRange) As String
            Return Text.Substring(range.Start.ToInt(), range.Length)
        End Function

        Public Function CreatePosition(start As Integer) As DocumentPosition
            Return New DocumentPosition(start)
        End Function

        ''' <summary>Every occurrence of find, ignoring case unless CaseSensitive is set; with WholeWord, only
        ''' those with no letter or digit on either side.</summary>
        Public Function FindAll(find As String, options As SearchOptions) As DocumentRange()
            Dim found As New List(Of DocumentRange)
            If String.IsNullOrEmpty(find) Then Return found.ToArray()
            Dim content As String = Text
            Dim comparison = If((options And SearchOptions.CaseSensitive) <> 0, StringComparison.Ordinal, StringComparison.OrdinalIgnoreCase)
            Dim at As Integer = content.IndexOf(find, comparison)
            While at >= 0
                Dim after As Integer = at + find.Length
                If (options And SearchOptions.WholeWord) = 0 OrElse ((at = 0 OrElse Not Char.IsLetterOrDigit(content(at - 1))) AndAlso (after = content.Length OrElse Not Char.IsLetterOrDigit(content(after)))) Then
                    found.Add(New DocumentRange(at, find.Length))
                Else
                    after = at + 1
                End If
                at = If(after < content.Length, content.IndexOf(find, after, comparison), -1)
            End While
            Return found.ToArray()
        End Function
    End Class

    ''' <summary>The editor's document: its text is the RichTextBox's, edited through the box's selection.</summary>
    Public Class Document
        Inherits SubDocument
        Private ReadOnly _box As RichTextBox

        Public Sub New(box As RichTextBox)
            _box = box
        End Sub

        Protected Overrides ReadOnly Property Text As String
            Get
                Return _box.Text
            End Get
        End Property

        Public ReadOnly Property CaretPosition As DocumentPosition
            Get
                Return New DocumentPosition(_box.SelectionStart)
            End Get
        End Property

        Public Function InsertText(position As DocumentPosition, value As String) As DocumentRange
            _box.Select(position.ToInt(), 0)
            _box.SelectedText = value
            Return New DocumentRange(position.ToInt(), value.Length)
        End Function

        ''' <summary>Replaces every occurrence that FindAll finds and returns how many there were.</summary>
        Public Function ReplaceAll(find As String, replaceWith As String, options As SearchOptions) As Integer
            Dim ranges = FindAll(find, options)
            For i As Integer = ranges.Length - 1 To 0 Step -1
                _box.Select(ranges(i).Start.ToInt(), ranges(i).Length)
                _box.SelectedText = replaceWith
            Next
            Return ranges.Length
        End Function

        Public Function BeginUpdateCharacters(range As DocumentRange) As CharacterProperties
            Return New CharacterProperties(range)
        End Function

        Public Sub EndUpdateCharacters(properties As CharacterProperties)
            If properties.BackColor.HasValue Then
                _box.Select(properties.Range.Start.ToInt(), properties.Range.Length)
                _box.SelectionBackColor = properties.BackColor.Value
            End If
        End Sub
    End Class

    ''' <summary>The text box of a text-box shape.</summary>
    Public Class ShapeTextBox
        Public ReadOnly Property Document As New SubDocument()
    End Class

    ''' <summary>A floating picture or text box. A RichTextBox shows no floating objects, so a shape only
    ''' keeps what is set on it.</summary>
    Public Class Shape
        Public Property Anchor As DocumentPosition
        Public Property Picture As Image
        Public Property TextBox As ShapeTextBox
        Public Property Size As SizeF
        Public Property Offset As PointF
        Public Property RelativeHorizontalPosition As Integer
        Public Property RelativeVerticalPosition As Integer
        Public Property TextWrapping As Integer
        Public Property ZOrder As Integer
    End Class

    Public Class ShapeCollection
        Inherits System.Collections.ObjectModel.Collection(Of Shape)

        Public Function InsertPicture(position As DocumentPosition, picture As Image) As Shape
            Dim shape As New Shape() With {.Anchor = position, .Picture = picture, .Size = New SizeF(picture.Width, picture.Height)}
            Add(shape)
            Return shape
        End Function

        ''' <summary>The shapes anchored within range.</summary>
        Public Function [Get](range As DocumentRange) As List(Of Shape)
            Dim found As New List(Of Shape)
            For Each shape In Me
                Dim at As Integer = shape.Anchor.ToInt()
                If at >= range.Start.ToInt() AndAlso at <= range.Start.ToInt() + range.Length Then found.Add(shape)
            Next
            Return found
        End Function
    End Class

End Namespace

Namespace DevExpress.XtraRichEdit.Design
    Public Class RepositoryItemRichEditFontSizeEdit : Inherits RepositoryItem : End Class
End Namespace

Namespace DevExpress.XtraRichEdit.Forms.Design
    Public Class RepositoryItemBorderLineStyle : Inherits RepositoryItem : End Class
    Public Class RepositoryItemBorderLineWeight : Inherits RepositoryItem : End Class
    Public Class RepositoryItemFloatingObjectOutlineWeight : Inherits RepositoryItem : End Class
End Namespace

Namespace DevExpress.XtraRichEdit.UI

    ''' <summary>Links the ribbon's command items to the editor they act on.</summary>
    Public Class RichEditBarController
        Inherits Component
        Public Property Control As RichEditControl
    End Class

    Public Class FloatingPictureToolsRibbonPageCategory : Inherits RibbonPageCategory : End Class
    Public Class HeaderFooterToolsRibbonPageCategory : Inherits RibbonPageCategory : End Class
    Public Class TableToolsRibbonPageCategory : Inherits RibbonPageCategory : End Class

    Public Class FileRibbonPage : Inherits RibbonPage : End Class
    Public Class FloatingPictureToolsFormatPage : Inherits RibbonPage : End Class
    Public Class HeaderFooterToolsDesignRibbonPage : Inherits RibbonPage : End Class
    Public Class HomeRibbonPage : Inherits RibbonPage : End Class
    Public Class InsertRibbonPage : Inherits RibbonPage : End Class
    Public Class MailingsRibbonPage : Inherits RibbonPage : End Class
    Public Class PageLayoutRibbonPage : Inherits RibbonPage : End Class
    Public Class ReferencesRibbonPage : Inherits RibbonPage : End Class
    Public Class ReviewRibbonPage : Inherits RibbonPage : End Class
    Public Class TableDesignRibbonPage : Inherits RibbonPage : End Class
    Public Class TableLayoutRibbonPage : Inherits RibbonPage : End Class
    Public Class ViewRibbonPage : Inherits RibbonPage : End Class

    Public Class CaptionsRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class ClipboardRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class CommonRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class DocumentProofingRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class DocumentProtectionRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class DocumentViewsRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class EditingRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class FloatingPictureToolsArrangePageGroup : Inherits RibbonPageGroup : End Class
    Public Class FloatingPictureToolsShapeStylesPageGroup : Inherits RibbonPageGroup : End Class
    Public Class FontRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class HeaderFooterRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class HeaderFooterToolsDesignCloseRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class HeaderFooterToolsDesignNavigationRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class HeaderFooterToolsDesignOptionsRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class IllustrationsRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class LinksRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class MailMergeRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class PageBackgroundRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class PageSetupRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class PagesRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class ParagraphRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class ShowRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class StylesRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class SymbolsRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class TableAlignmentRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class TableCellSizeRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class TableDrawBordersRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class TableMergeRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class TableOfContentsRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class TableRowsAndColumnsRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class TableStylesRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class TableTableRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class TablesRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class TextRibbonPageGroup : Inherits RibbonPageGroup : End Class
    Public Class ZoomRibbonPageGroup : Inherits RibbonPageGroup : End Class

    Public Class AddParagraphsToTableOfContentItem : Inherits BarSubItem : End Class
    Public Class ChangeFloatingObjectAlignmentItem : Inherits BarSubItem : End Class
    Public Class ChangeFloatingObjectTextWrapTypeItem : Inherits BarSubItem : End Class
    Public Class ChangeParagraphLineSpacingItem : Inherits BarSubItem : End Class
    Public Class ChangeSectionColumnsItem : Inherits BarSubItem : End Class
    Public Class ChangeSectionLineNumberingItem : Inherits BarSubItem : End Class
    Public Class ChangeSectionPageMarginsItem : Inherits BarSubItem : End Class
    Public Class ChangeSectionPageOrientationItem : Inherits BarSubItem : End Class
    Public Class ChangeTableBordersItem : Inherits BarSubItem : End Class
    Public Class ChangeTextCaseItem : Inherits BarSubItem : End Class
    Public Class DeleteTableElementsItem : Inherits BarSubItem : End Class
    Public Class FloatingObjectBringForwardSubItem : Inherits BarSubItem : End Class
    Public Class FloatingObjectSendBackwardSubItem : Inherits BarSubItem : End Class
    Public Class InsertBreakItem : Inherits BarSubItem : End Class
    Public Class InsertCaptionPlaceholderItem : Inherits BarSubItem : End Class
    Public Class InsertTableOfFiguresPlaceholderItem : Inherits BarSubItem : End Class
    Public Class SelectTableElementsItem : Inherits BarSubItem : End Class
    Public Class ToggleTableAutoFitItem : Inherits BarSubItem : End Class

    Public Class ChangeFloatingObjectOutlineWeightItem : Inherits BarEditItem : End Class
    Public Class ChangeFontNameItem : Inherits BarEditItem : End Class
    Public Class ChangeFontSizeItem : Inherits BarEditItem : End Class
    Public Class ChangeTableBorderLineStyleItem : Inherits BarEditItem : End Class
    Public Class ChangeTableBorderLineWeightItem : Inherits BarEditItem : End Class

    Public Class GalleryChangeStyleItem : Inherits RibbonGalleryBarItem : End Class

    Public Class AddSpacingAfterParagraphItem : Inherits BarButtonItem : End Class
    Public Class AddSpacingBeforeParagraphItem : Inherits BarButtonItem : End Class
    Public Class ChangeFloatingObjectFillColorItem : Inherits BarButtonItem : End Class
    Public Class ChangeFloatingObjectOutlineColorItem : Inherits BarButtonItem : End Class
    Public Class ChangeFontBackColorItem : Inherits BarButtonItem : End Class
    Public Class ChangeFontColorItem : Inherits BarButtonItem : End Class
    Public Class ChangePageColorItem : Inherits BarButtonItem : End Class
    Public Class ChangeParagraphBackColorItem : Inherits BarButtonItem : End Class
    Public Class ChangeRangeEditingPermissionsItem : Inherits BarButtonItem : End Class
    Public Class ChangeSectionPaperKindItem : Inherits BarButtonItem : End Class
    Public Class ChangeTableBorderColorItem : Inherits BarButtonItem : End Class
    Public Class ChangeTableCellsShadingItem : Inherits BarButtonItem : End Class
    Public Class CheckSpellingItem : Inherits BarButtonItem : End Class
    Public Class ClearFormattingItem : Inherits BarButtonItem : End Class
    Public Class ClosePageHeaderFooterItem : Inherits BarButtonItem : End Class
    Public Class CopyItem : Inherits BarButtonItem : End Class
    Public Class CutItem : Inherits BarButtonItem : End Class
    Public Class DecreaseIndentItem : Inherits BarButtonItem : End Class
    Public Class DeleteTableColumnsItem : Inherits BarButtonItem : End Class
    Public Class DeleteTableItem : Inherits BarButtonItem : End Class
    Public Class DeleteTableRowsItem : Inherits BarButtonItem : End Class
    Public Class EditPageFooterItem : Inherits BarButtonItem : End Class
    Public Class EditPageHeaderItem : Inherits BarButtonItem : End Class
    Public Class FileNewItem : Inherits BarButtonItem : End Class
    Public Class FileOpenItem : Inherits BarButtonItem : End Class
    Public Class FileSaveAsItem : Inherits BarButtonItem : End Class
    Public Class FileSaveItem : Inherits BarButtonItem : End Class
    Public Class FindItem : Inherits BarButtonItem : End Class
    Public Class FloatingObjectBringForwardItem : Inherits BarButtonItem : End Class
    Public Class FloatingObjectBringInFrontOfTextItem : Inherits BarButtonItem : End Class
    Public Class FloatingObjectBringToFrontItem : Inherits BarButtonItem : End Class
    Public Class FloatingObjectSendBackwardItem : Inherits BarButtonItem : End Class
    Public Class FloatingObjectSendBehindTextItem : Inherits BarButtonItem : End Class
    Public Class FloatingObjectSendToBackItem : Inherits BarButtonItem : End Class
    Public Class FontSizeDecreaseItem : Inherits BarButtonItem : End Class
    Public Class FontSizeIncreaseItem : Inherits BarButtonItem : End Class
    Public Class GoToNextHeaderFooterItem : Inherits BarButtonItem : End Class
    Public Class GoToPageFooterItem : Inherits BarButtonItem : End Class
    Public Class GoToPageHeaderItem : Inherits BarButtonItem : End Class
    Public Class GoToPreviousHeaderFooterItem : Inherits BarButtonItem : End Class
    Public Class IncreaseIndentItem : Inherits BarButtonItem : End Class
    Public Class InsertBookmarkItem : Inherits BarButtonItem : End Class
    Public Class InsertColumnBreakItem : Inherits BarButtonItem : End Class
    Public Class InsertEquationsCaptionItems : Inherits BarButtonItem : End Class
    Public Class InsertFiguresCaptionItems : Inherits BarButtonItem : End Class
    Public Class InsertFloatingPictureItem : Inherits BarButtonItem : End Class
    Public Class InsertHyperlinkItem : Inherits BarButtonItem : End Class
    Public Class InsertMergeFieldItem : Inherits BarButtonItem : End Class
    Public Class InsertPageBreakItem : Inherits BarButtonItem : End Class
    Public Class InsertPageBreakItem2 : Inherits BarButtonItem : End Class
    Public Class InsertPageCountItem : Inherits BarButtonItem : End Class
    Public Class InsertPageNumberItem : Inherits BarButtonItem : End Class
    Public Class InsertPictureItem : Inherits BarButtonItem : End Class
    Public Class InsertSectionBreakEvenPageItem : Inherits BarButtonItem : End Class
    Public Class InsertSectionBreakNextPageItem : Inherits BarButtonItem : End Class
    Public Class InsertSectionBreakOddPageItem : Inherits BarButtonItem : End Class
    Public Class InsertSymbolItem : Inherits BarButtonItem : End Class
    Public Class InsertTableColumnToLeftItem : Inherits BarButtonItem : End Class
    Public Class InsertTableColumnToRightItem : Inherits BarButtonItem : End Class
    Public Class InsertTableItem : Inherits BarButtonItem : End Class
    Public Class InsertTableOfContentsItem : Inherits BarButtonItem : End Class
    Public Class InsertTableOfEquationsItems : Inherits BarButtonItem : End Class
    Public Class InsertTableOfFiguresItems : Inherits BarButtonItem : End Class
    Public Class InsertTableOfTablesItems : Inherits BarButtonItem : End Class
    Public Class InsertTableRowAboveItem : Inherits BarButtonItem : End Class
    Public Class InsertTableRowBelowItem : Inherits BarButtonItem : End Class
    Public Class InsertTablesCaptionItems : Inherits BarButtonItem : End Class
    Public Class InsertTextBoxItem : Inherits BarButtonItem : End Class
    Public Class MakeTextLowerCaseItem : Inherits BarButtonItem : End Class
    Public Class MakeTextUpperCaseItem : Inherits BarButtonItem : End Class
    Public Class MergeTableCellsItem : Inherits BarButtonItem : End Class
    Public Class PasteItem : Inherits BarButtonItem : End Class
    Public Class PasteSpecialItem : Inherits BarButtonItem : End Class
    Public Class PrintItem : Inherits BarButtonItem : End Class
    Public Class PrintPreviewItem : Inherits BarButtonItem : End Class
    Public Class ProtectDocumentItem : Inherits BarButtonItem : End Class
    Public Class QuickPrintItem : Inherits BarButtonItem : End Class
    Public Class RedoItem : Inherits BarButtonItem : End Class
    Public Class RemoveSpacingAfterParagraphItem : Inherits BarButtonItem : End Class
    Public Class RemoveSpacingBeforeParagraphItem : Inherits BarButtonItem : End Class
    Public Class ReplaceItem : Inherits BarButtonItem : End Class
    Public Class ResetTableCellsAllBordersItem : Inherits BarButtonItem : End Class
    Public Class SelectTableCellItem : Inherits BarButtonItem : End Class
    Public Class SelectTableColumnItem : Inherits BarButtonItem : End Class
    Public Class SelectTableItem : Inherits BarButtonItem : End Class
    Public Class SelectTableRowItem : Inherits BarButtonItem : End Class
    Public Class SetDoubleParagraphSpacingItem : Inherits BarButtonItem : End Class
    Public Class SetFloatingObjectBehindTextWrapTypeItem : Inherits BarButtonItem : End Class
    Public Class SetFloatingObjectBottomCenterAlignmentItem : Inherits BarButtonItem : End Class
    Public Class SetFloatingObjectBottomLeftAlignmentItem : Inherits BarButtonItem : End Class
    Public Class SetFloatingObjectBottomRightAlignmentItem : Inherits BarButtonItem : End Class
    Public Class SetFloatingObjectInFrontOfTextWrapTypeItem : Inherits BarButtonItem : End Class
    Public Class SetFloatingObjectMiddleCenterAlignmentItem : Inherits BarButtonItem : End Class
    Public Class SetFloatingObjectMiddleLeftAlignmentItem : Inherits BarButtonItem : End Class
    Public Class SetFloatingObjectMiddleRightAlignmentItem : Inherits BarButtonItem : End Class
    Public Class SetFloatingObjectSquareTextWrapTypeItem : Inherits BarButtonItem : End Class
    Public Class SetFloatingObjectThroughTextWrapTypeItem : Inherits BarButtonItem : End Class
    Public Class SetFloatingObjectTightTextWrapTypeItem : Inherits BarButtonItem : End Class
    Public Class SetFloatingObjectTopAndBottomTextWrapTypeItem : Inherits BarButtonItem : End Class
    Public Class SetFloatingObjectTopCenterAlignmentItem : Inherits BarButtonItem : End Class
    Public Class SetFloatingObjectTopLeftAlignmentItem : Inherits BarButtonItem : End Class
    Public Class SetFloatingObjectTopRightAlignmentItem : Inherits BarButtonItem : End Class
    Public Class SetLandscapePageOrientationItem : Inherits BarButtonItem : End Class
    Public Class SetModerateSectionPageMarginsItem : Inherits BarButtonItem : End Class
    Public Class SetNarrowSectionPageMarginsItem : Inherits BarButtonItem : End Class
    Public Class SetNormalSectionPageMarginsItem : Inherits BarButtonItem : End Class
    Public Class SetParagraphHeadingLevelItem : Inherits BarButtonItem : End Class
    Public Class SetPortraitPageOrientationItem : Inherits BarButtonItem : End Class
    Public Class SetSectionLineNumberingContinuousItem : Inherits BarButtonItem : End Class
    Public Class SetSectionLineNumberingNoneItem : Inherits BarButtonItem : End Class
    Public Class SetSectionLineNumberingRestartNewPageItem : Inherits BarButtonItem : End Class
    Public Class SetSectionLineNumberingRestartNewSectionItem : Inherits BarButtonItem : End Class
    Public Class SetSectionOneColumnItem : Inherits BarButtonItem : End Class
    Public Class SetSectionThreeColumnsItem : Inherits BarButtonItem : End Class
    Public Class SetSectionTwoColumnsItem : Inherits BarButtonItem : End Class
    Public Class SetSesquialteralParagraphSpacingItem : Inherits BarButtonItem : End Class
    Public Class SetSingleParagraphSpacingItem : Inherits BarButtonItem : End Class
    Public Class SetWideSectionPageMarginsItem : Inherits BarButtonItem : End Class
    Public Class ShowAllFieldCodesItem : Inherits BarButtonItem : End Class
    Public Class ShowAllFieldResultsItem : Inherits BarButtonItem : End Class
    Public Class ShowColumnsSetupFormItem : Inherits BarButtonItem : End Class
    Public Class ShowDeleteTableCellsFormItem : Inherits BarButtonItem : End Class
    Public Class ShowLineNumberingFormItem : Inherits BarButtonItem : End Class
    Public Class ShowLineSpacingFormItem : Inherits BarButtonItem : End Class
    Public Class ShowPageMarginsSetupFormItem : Inherits BarButtonItem : End Class
    Public Class ShowSplitTableCellsForm : Inherits BarButtonItem : End Class
    Public Class ShowTableOptionsFormItem : Inherits BarButtonItem : End Class
    Public Class ShowTablePropertiesFormItem : Inherits BarButtonItem : End Class
    Public Class SplitTableItem : Inherits BarButtonItem : End Class
    Public Class SwitchToDraftViewItem : Inherits BarButtonItem : End Class
    Public Class SwitchToPrintLayoutViewItem : Inherits BarButtonItem : End Class
    Public Class SwitchToSimpleViewItem : Inherits BarButtonItem : End Class
    Public Class ToggleBulletedListItem : Inherits BarButtonItem : End Class
    Public Class ToggleDifferentFirstPageItem : Inherits BarButtonItem : End Class
    Public Class ToggleDifferentOddAndEvenPagesItem : Inherits BarButtonItem : End Class
    Public Class ToggleFontBoldItem : Inherits BarButtonItem : End Class
    Public Class ToggleFontDoubleStrikeoutItem : Inherits BarButtonItem : End Class
    Public Class ToggleFontDoubleUnderlineItem : Inherits BarButtonItem : End Class
    Public Class ToggleFontItalicItem : Inherits BarButtonItem : End Class
    Public Class ToggleFontStrikeoutItem : Inherits BarButtonItem : End Class
    Public Class ToggleFontSubscriptItem : Inherits BarButtonItem : End Class
    Public Class ToggleFontSuperscriptItem : Inherits BarButtonItem : End Class
    Public Class ToggleFontUnderlineItem : Inherits BarButtonItem : End Class
    Public Class ToggleLinkToPreviousItem : Inherits BarButtonItem : End Class
    Public Class ToggleMultiLevelListItem : Inherits BarButtonItem : End Class
    Public Class ToggleNumberingListItem : Inherits BarButtonItem : End Class
    Public Class ToggleParagraphAlignmentCenterItem : Inherits BarButtonItem : End Class
    Public Class ToggleParagraphAlignmentJustifyItem : Inherits BarButtonItem : End Class
    Public Class ToggleParagraphAlignmentLeftItem : Inherits BarButtonItem : End Class
    Public Class ToggleParagraphAlignmentRightItem : Inherits BarButtonItem : End Class
    Public Class ToggleParagraphSuppressLineNumbersItem : Inherits BarButtonItem : End Class
    Public Class ToggleShowHorizontalRulerItem : Inherits BarButtonItem : End Class
    Public Class ToggleShowTableGridLinesItem : Inherits BarButtonItem : End Class
    Public Class ToggleShowVerticalRulerItem : Inherits BarButtonItem : End Class
    Public Class ToggleShowWhitespaceItem : Inherits BarButtonItem : End Class
    Public Class ToggleTableAutoFitContentsItem : Inherits BarButtonItem : End Class
    Public Class ToggleTableAutoFitWindowItem : Inherits BarButtonItem : End Class
    Public Class ToggleTableCellsAllBordersItem : Inherits BarButtonItem : End Class
    Public Class ToggleTableCellsBottomBorderItem : Inherits BarButtonItem : End Class
    Public Class ToggleTableCellsBottomCenterAlignmentItem : Inherits BarButtonItem : End Class
    Public Class ToggleTableCellsBottomLeftAlignmentItem : Inherits BarButtonItem : End Class
    Public Class ToggleTableCellsBottomRightAlignmentItem : Inherits BarButtonItem : End Class
    Public Class ToggleTableCellsInsideBorderItem : Inherits BarButtonItem : End Class
    Public Class ToggleTableCellsInsideHorizontalBorderItem : Inherits BarButtonItem : End Class
    Public Class ToggleTableCellsInsideVerticalBorderItem : Inherits BarButtonItem : End Class
    Public Class ToggleTableCellsLeftBorderItem : Inherits BarButtonItem : End Class
    Public Class ToggleTableCellsMiddleCenterAlignmentItem : Inherits BarButtonItem : End Class
    Public Class ToggleTableCellsMiddleLeftAlignmentItem : Inherits BarButtonItem : End Class
    Public Class ToggleTableCellsMiddleRightAlignmentItem : Inherits BarButtonItem : End Class
    Public Class ToggleTableCellsOutsideBorderItem : Inherits BarButtonItem : End Class
    Public Class ToggleTableCellsRightBorderItem : Inherits BarButtonItem : End Class
    Public Class ToggleTableCellsTopBorderItem : Inherits BarButtonItem : End Class
    Public Class ToggleTableCellsTopCenterAlignmentItem : Inherits BarButtonItem : End Class
    Public Class ToggleTableCellsTopLeftAlignmentItem : Inherits BarButtonItem : End Class
    Public Class ToggleTableCellsTopRightAlignmentItem : Inherits BarButtonItem : End Class
    Public Class ToggleTableFixedColumnWidthItem : Inherits BarButtonItem : End Class
    Public Class ToggleTextCaseItem : Inherits BarButtonItem : End Class
    Public Class ToggleViewMergedDataItem : Inherits BarButtonItem : End Class
    Public Class UndoItem : Inherits BarButtonItem : End Class
    Public Class UnprotectDocumentItem : Inherits BarButtonItem : End Class
    Public Class UpdateTableOfContentsItem : Inherits BarButtonItem : End Class
    Public Class ZoomInItem : Inherits BarButtonItem : End Class
    Public Class ZoomOutItem : Inherits BarButtonItem : End Class

End Namespace
