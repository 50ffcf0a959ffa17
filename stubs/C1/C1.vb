' Stand-in for the ComponentOne print document and print preview components, an outside library
' that no registry serves. A plain stand-in: it keeps what the designers set and renders nothing;
' nothing prints.

Namespace Global.C1.C1PrintDocument

    Public Enum UnitTypeEnum
        [Default]
    End Enum

    Public Class UnitBase
        Public Property DefaultType As Boolean
        Public Property UnitValue As String
    End Class

    Public Class C1PrintDocument
        Inherits System.ComponentModel.Component

        Public Property C1DPageSettings As String
        Public Property ColumnSpacingStr As String
        Public ReadOnly Property ColumnSpacingUnit As New UnitBase
        Public Property DefaultUnit As UnitTypeEnum
        Public Property DocumentName As String
    End Class

End Namespace

Namespace Global.C1.Win.C1PrintPreview

    Public Enum ToolBarButtonActionEnum
        None
        LoadDocument
        SaveDocument
        PrintDocument
        PageSetup
        Reflow
        StopProcess
        DocumentInfo
        ShowNavigationBar
        MouseToolHand
        MouseToolMagnifier
        MouseToolZoomOut
        MouseToolSelect
        FindText
        FirstPage
        PreviousPage
        NextPage
        LastPage
        PreviousView
        NextView
        ZoomOut
        ZoomIn
        ViewActualSize
        ViewFullPage
        ViewPageWidth
        ViewTwoPages
        ViewFourPages
        ShowHelp
    End Enum

    Public Class PreviewToolBarButton
        Inherits System.Windows.Forms.ToolBarButton

        Public Property Action As ToolBarButtonActionEnum
    End Class

    Public Class NavigationBar
        Inherits System.Windows.Forms.Panel

        Public Shadows Property Padding As System.Drawing.Point
        Public ReadOnly Property OutlineView As New System.Windows.Forms.TreeView
        Public ReadOnly Property ThumbnailsView As New System.Windows.Forms.ListView
    End Class

    Public Class C1PrintPreview
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Public Property C1DPageSettings As String
        Public Property Document As Global.C1.C1PrintDocument.C1PrintDocument
        Public ReadOnly Property NavigationBar As New NavigationBar
        Public ReadOnly Property StatusBar As New System.Windows.Forms.StatusBar
        Public ReadOnly Property Splitter As New System.Windows.Forms.Splitter
        Public ReadOnly Property ToolBar As New System.Windows.Forms.ToolBar

        ''' <summary>
        ''' BeginInit and EndInit have empty bodies here, so each designer setting simply lands as
        ''' it is set. The interface exists for a control that holds back its work until EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
