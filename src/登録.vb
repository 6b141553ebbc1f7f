' Holds the designer half of a Windows Forms form: the constructor runs InitializeComponent,
' Dispose releases the component container, and the fields hold the controls and data objects. A
' typed dataset is paired with a BindingSource and a TableAdapter for each of three tables, with a
' TableAdapterManager beside them, and a grid with nine text columns sits next to the navigator
' buttons, two timers and a help provider.
Option Explicit On
Imports System.Resources
Imports System.Threading
Imports System.Data.SqlClient


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class 登録
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent runs first so the controls declared below exist before any other form
    ''' code uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even if disposing the container throws.
        Try
            ' Both tests are needed: components stays Nothing when no container was created, and
            ' disposing is False on the finalizer path, where managed objects must not be touched.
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
    ''' WithEvents lets methods in the partial class handle these objects' events through Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents わりあてくん体験版H24FYDBDataSet As わりあてくん体験版.わりあてくん体験版H24FYDBDataSet
    Friend WithEvents 居宅介護支援事業所BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents 居宅介護支援事業所TableAdapter As わりあてくん体験版.わりあてくん体験版H24FYDBDataSetTableAdapters.居宅介護支援事業所TableAdapter
    Friend WithEvents サービス提供事業者BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents サービス提供事業者TableAdapter As わりあてくん体験版.わりあてくん体験版H24FYDBDataSetTableAdapters.サービス提供事業者TableAdapter
    Friend WithEvents サービス提供事業者DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TableAdapterManager As わりあてくん体験版.わりあてくん体験版H24FYDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents サービス受給者BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents サービス受給者TableAdapter As わりあてくん体験版.わりあてくん体験版H24FYDBDataSetTableAdapters.サービス受給者TableAdapter

    Dim SW As Boolean
    ''' <summary>
    ''' The value is a bare file name with no folder, so where the file is found depends on how the
    ''' code using it resolves the path.
    ''' </summary>
    Dim helpFileName As String = "「わりあてくん」ヘルプ.chm"

End Class
