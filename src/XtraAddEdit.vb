<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class XtraAddEdit
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Empty space items pad gaps in a DevExpress layout; WithEvents lets methods handle their
    ''' events through Handles clauses.
    ''' </summary>
    Friend WithEvents EmptySpaceItem7 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem19 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem15 As DevExpress.XtraLayout.EmptySpaceItem
    ''' <summary>
    ''' Friend access makes these spacers visible to all code in this assembly.
    ''' </summary>
    Friend WithEvents EmptySpaceItem16 As DevExpress.XtraLayout.EmptySpaceItem

End Class
