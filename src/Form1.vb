Imports System.Management
Imports System.Resources

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Field initializers run before the constructor body, so before InitializeComponent. They must
    ''' not touch any control field, which is still Nothing at that point.
    ''' </summary>
    Private _Info As New InformationClass()
    Private _ProductKeyReader As New ProductKeyReader()

    ''' <summary>
    ''' Every control field stays Nothing until InitializeComponent runs, so any setup that uses
    ''' controls has to come after this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is Nothing when no designer component needed a container. It is disposed only
        ' when disposing is True, because the finalizer path must not touch other managed objects.
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        ' This runs on both paths so the base form can release its window handle and child
        ' controls.
        MyBase.Dispose(disposing)
    End Sub

End Class
