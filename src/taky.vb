<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class taky
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the component container
        ' throws. Without it, the form's own handle and controls could be left undisposed.
        Try
            ' When disposing is False the call comes from the finalizer, and other managed objects
            ' must not be touched then. components stays Nothing if the designer added nothing to
            ' the container, so the null check is needed.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' selectedMey starts as Nothing, not an empty string. Code that reads it before assigning it
    ''' must handle Nothing.
    ''' </summary>
    Private selectedMey As String
    ''' <summary>
    ''' The comma-separated parts of the Tag that a key handler split last.
    ''' </summary>
    Private tagParts As String()
    ''' <summary>
    ''' umState is True from construction, before any handler runs.
    ''' </summary>
    Private umState As Boolean = True

    ''' <summary>
    ''' InitializeComponent must run before anything else in the constructor. Until it does, every
    ''' control field here is Nothing and no Handles-based event is wired.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
