Imports C1.Win.C1Command
Imports C1.Win.C1Input
Imports C1.Win.C1SplitContainer
Imports System
Imports C1.Win.C1FlexGrid
Imports C1.C1Excel
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These ribbon items are Private, unlike the Friend fields around them, so only code inside
    ''' Main can reach them.
    ''' </summary>
    Private WithEvents ListasTabGroup As C1.Win.C1Ribbon.RibbonContextualTabGroup
    Private WithEvents tabMenuListas As C1.Win.C1Ribbon.RibbonTab
    Private WithEvents TabMenuPlantillas As C1.Win.C1Ribbon.RibbonTab
    Private WithEvents RibbonLabel1 As C1.Win.C1Ribbon.RibbonLabel
    Private WithEvents RibbonLabel2 As C1.Win.C1Ribbon.RibbonLabel
    Private WithEvents RibbonLabel3 As C1.Win.C1Ribbon.RibbonLabel
End Class
