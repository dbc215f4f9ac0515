' Designer half of the MainMenu form, a DevExpress XtraForm holding buttons, a text editor, two
' labels and the layout items and spacers that arrange them. Dispose releases the designer's
' component container before the base form's own cleanup, and the instance fields below are set up
' when the form is constructed.
Imports System.Runtime.InteropServices
Imports System.Security.Cryptography
Imports System.Management
Imports DevExpress
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainMenu
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Checking disposing keeps the finalizer path from touching managed objects, and
        ' components stays Nothing when the designer registered nothing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs on both paths, so the form's handle and child controls are always released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these controls.
    ''' </summary>
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' Empty space items only pad the layout.
    ''' </summary>
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem7 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem8 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem9 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents TextEdit99 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem10 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents SimpleButton7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem11 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem12 As DevExpress.XtraLayout.EmptySpaceItem
    ''' <summary>
    ''' These two are plain WinForms labels, not DevExpress editors.
    ''' </summary>
    Friend WithEvents subname As System.Windows.Forms.Label
    Friend WithEvents didname As System.Windows.Forms.Label

    ''' <summary>
    ''' Fields declared with New are built as each form instance is created, before its constructor
    ''' body runs.
    ''' </summary>
    Dim M As New _MySql
    Dim v As New Vfunction
    ''' <summary>
    ''' Declared without New, these stay Nothing until assigned.
    ''' </summary>
    Dim H As HideDesktopIcon
    Dim HT As HideTaskbar
    ''' <summary>
    ''' Starts as False.
    ''' </summary>
    Dim IsHide As Boolean
    ''' <summary>
    ''' This field uses System.Data.SqlClient, so it connects through the ADO.NET SQL Server
    ''' provider. It starts closed, and Dispose does not close it.
    ''' </summary>
    Dim _Mysqlcon As New SqlConnection

End Class
