Imports System.Math

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FormCityEditor
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when disposing is True; on the finalizer path they
        ' may already have been collected and are left alone.
        If disposing AndAlso designerComponents IsNot Nothing Then
            designerComponents.Dispose()
        End If
        ' Base disposal runs on both paths and comes last, after the components this form owns are
        ' released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private designerComponents As System.ComponentModel.IContainer

    Friend WithEvents LabelSelectedPaletteTile As System.Windows.Forms.Label
    Friend WithEvents PanelPalette2 As System.Windows.Forms.Panel
    Friend WithEvents PBoxPresents As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxPoliceFire As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxIndustrial As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxCommercial As System.Windows.Forms.PictureBox
    Friend WithEvents PBoxResidential As System.Windows.Forms.PictureBox
    Friend WithEvents LabelPresents As System.Windows.Forms.Label
    Friend WithEvents LabelPoliceFire As System.Windows.Forms.Label
    Friend WithEvents LabelIndustrial As System.Windows.Forms.Label
    Friend WithEvents LabelCommercial As System.Windows.Forms.Label
    Friend WithEvents LabelResidential As System.Windows.Forms.Label
    Friend WithEvents LabelPaletteDiv As System.Windows.Forms.Label
    Friend WithEvents LabelSelectionTool As System.Windows.Forms.Label
    Friend WithEvents LabelClearTool As System.Windows.Forms.Label
    Friend WithEvents LabelLineTool As System.Windows.Forms.Label
    Friend WithEvents LabelBrushTool As System.Windows.Forms.Label
    Friend WithEvents ViewModeToolStripDropDownButton As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents StandardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnalysisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    '---
    'City Stuff
    '---
    Public CurCity As City

    Public Sub New(ByVal city As City)
        InitializeComponent()
        ' The editor works on a copy, so Cancel leaves the slot's city as it was.
        CurCity = city.Clone
        ' Opens with one tile of empty land, no toolbox palette, no selection and nothing drawn.
        CurPalette = New Components.TileType() {Components.TileType.EmptyLand}
        PaletteTileIdx = -1
        SelectionTL = New Point(-10, -10)
        CursorLoc = New Point(-10, -10)
        DrawPoints = New List(Of Point)
    End Sub
    '---
    'Window Stuff
    '---
    Dim ViewModeAnalysis As Boolean
    '---
    'Tool Selecting
    '---
    ''' <summary>
    ''' CurTool starts as Selection because an unassigned enum field holds 0, so renumbering
    ''' the members changes the starting tool.
    ''' </summary>
    Dim CurTool As ToolType
    '---
    'Palettes
    '---
    Dim CurPalette() As Components.TileType
    ''' <summary>
    ''' Both palette indexes start at 0 because Integer fields default to zero.
    ''' </summary>
    Dim PaletteTypeIdx As Integer
    Dim PaletteTileIdx As Integer
    ''' <summary>
    ''' PaletteImage is Nothing until it is assigned, as are CurPalette, DrawPoints and
    ''' FloatingTiles, so code that reads them first needs a check or an earlier assignment.
    ''' </summary>
    Dim PaletteImage As Bitmap
    '---
    'Cursor Position
    '---
    Dim CursorLoc As Point
    '---
    'Selection Tool Stuff
    '---
    Dim SelectionTL As Point
    ''' <summary>
    ''' SelectionSize starts as 0 by 0, and the selection, line and floater Point fields start at
    ''' (0, 0).
    ''' </summary>
    Dim SelectionSize As Size
    Dim SelectionAnchor As Point
    Dim SelectionEnd As Point
    Dim SelectionMoveOffset As Point
    '---
    'Drawing Tools (Pen, Eraser etc)
    '---
    Dim DrawPoints As List(Of Point)
    '---
    'Line Tool Stuff
    '---
    Dim LineAnchor, LineEnd As Point
    '---
    'Paste Floater Stuff
    '---
    Dim FloatingTiles(,) As Components.TileType
    Dim FloatingTL As Point
    Dim FloatingMoveOffset As Point
    '---
    'Editor Flags
    '---
    Dim Flag_CityTooLarge As Boolean
    ''' <summary>
    ''' Every editor flag starts as False until code sets it.
    ''' </summary>
    Dim Flag_HasUnsavedChanges As Boolean
    Dim Flag_MouseOverPalette As Boolean
    Dim Flag_IsDrawingSelection As Boolean
    Dim Flag_IsMovingSelection As Boolean
    Dim Flag_IsDrawingPencil As Boolean
    Dim Flag_IsDrawingLine As Boolean
    Dim Flag_IsDrawingEraser As Boolean
    Dim Flag_IsMovingFloater As Boolean
    Dim Flag_AutoUpdate As Boolean
    Dim Flag_OpenDone As Boolean
    Dim Flag_CloseConfirmed As Boolean

End Class
