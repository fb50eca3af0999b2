<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Main
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents ButtonItem9 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem10 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem11 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem14 As DevComponents.DotNetBar.ButtonItem

    ''' <summary>
    ''' This field is not declared WithEvents, so Handles clauses cannot bind to it. It is not set
    ''' in the constructor, so it holds Nothing until Initialise assigns it.
    ''' </summary>
    Private _UPD As Updater

    ''' <summary>
    ''' InitializeComponent has to run before any of the control fields above are read. Until then
    ''' every WithEvents field is Nothing, and the Handles clauses bound to them have nothing to
    ''' attach to.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base Dispose still runs if disposing the component
        ' container throws. The base call is what releases the window handle and disposes the
        ' child controls.
        Try
            ' When disposing is False, Dispose is running from the finalizer, and managed objects
            ' such as the container may already have been finalized, so they are touched only on
            ' an explicit Dispose. The container is also checked for Nothing, since it stays
            ' Nothing until something assigns it.
            If disposing AndAlso components IsNot Nothing Then
                ' This disposes only the components held in the container. Controls placed on the
                ' form are disposed by the base class through its Controls collection, not here.
                components.Dispose()
            End If
        Finally
            ' This must stay the last step, after the form's own resources are released, because
            ' the base class tears down the handle and the child controls.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
