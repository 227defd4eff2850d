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
    ''' btn, selectedMey and str start as Nothing, not empty strings. Code that reads them before assigning
    ''' them must handle Nothing.
    ''' </summary>
    Private btn As Button
    Private selectedMey As String
    Private str As String
    ''' <summary>
    ''' In Visual Basic the 2 is the upper bound, not the length, so um holds three elements,
    ''' indexed 0 to 2. Each starts as Nothing until code assigns it.
    ''' </summary>
    Private um(2) As String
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
