' A Windows Forms order form that holds tax, tax-rate and sender name, address and contact fields,
' plus one order ID shared by the class, and releases its component container when disposed.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Order
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'Declare global variables
    Dim tax As Boolean
    Dim taxrate As Double
    Dim sendernum As Integer
    Dim sendernamestring As String
    Dim senderfurigana As String
    Dim senderrenmei As String
    Dim senderpost As String
    Dim senderadd1 As String
    Dim senderadd2 As String
    Dim senderphone As String
    Dim senderfax As String
    ''' <summary>
    ''' Shared, so every Order instance reads and writes the same value.
    ''' </summary>
    Public Shared orderid As Integer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally makes the base form's Dispose run even if disposing the components throws.
        Try
            ' Components are released only on an explicit dispose and only if the container
            ' exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
