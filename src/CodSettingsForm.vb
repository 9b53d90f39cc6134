' Declares the designer half of a settings sub-form built on BaseSubForm. It holds the radio
' buttons, labels, drawn lines and drop-down the form shows, its identifying constants, and the
' repository field the form's logic works through. Disposal releases the designer component
' container before the base form cleans up.
Option Strict On
Option Explicit On

Imports jp.pelrora.LabelPrintClient
Imports ent = jp.pelrora.LabelPrintClient.CodSettings.PodStageRepository
Imports Res = jp.pelrora.LabelPrintClient.Z01I01V01.Resources
Imports jp.pelrora.LabelPrintClient.Z01I01V01
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Logic
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Forms
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Utility
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Auto
Imports jp.pelrora.LabelPrintClient.Z01I01V01.DataAccess
Imports jp.pelrora.LabelPrintClient.Z01I01V01.Controls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CodSettingsForm
    Inherits BaseSubForm

    '**********************************************************************
    ' クラス名      ：CodSettingsForm
    '
    ' 機能          ：代引関連設定マスタメイン画面クラス
    '
    '**********************************************************************

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even when releasing the container throws, so
        ' base-form cleanup is never skipped.
        Try
            ' Managed components are touched only on an explicit Dispose (disposing True), and
            ' components stays Nothing when the designer created no non-visual components.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    ''' <summary>
    ''' Container for non-visual designer components, released in Dispose above.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    Friend WithEvents rdoSOKINKBN_01 As Controls.RadioButtonEx
    Friend WithEvents rdoSOKINKBN_02 As Controls.RadioButtonEx
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    ''' <summary>
    ''' PowerPacks line shapes are drawn inside a ShapeContainer rather than added as ordinary
    ''' controls.
    ''' </summary>
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblShohizeiTyushaku As Controls.LabelEx
    Friend WithEvents cmbTax_rate_kbn As Controls.DropDown

#Region " 定数定義 "

    ''' <summary>
    ''' A Const is implicitly Shared, so other code can read this identifier without a form
    ''' instance.
    ''' </summary>
    Public Const FORM_ID As String = "420107M25P01V01"
    Public Const FORM_NM As String = "代引関連設定マスタ"

#End Region

#Region " メンバー変数定義 "
    '代引関連設定業務エンティティ
    Dim service As PodStageRepository

    'M_DAIBIKI_FURIKAE(代引手数料_振替用口座設定)の行が存在するか否か

#End Region

End Class
