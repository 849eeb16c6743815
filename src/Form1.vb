' Windows Forms form holding editing state: a working record, a copy buffer with its flag, a
' modified flag, preset arrays, and parallel per-item arrays; the constructor builds the designer
' controls.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
	Inherits System.Windows.Forms.Form

	'Windows フォーム デザイナーで必要です。
	Private components As System.ComponentModel.IContainer

    Friend WithEvents Label18 As System.Windows.Forms.Label

	' private members
	Private tempData As CStageData = New CStageData
	Private tempIndex As Integer
	Private existCopyData As Boolean
	Private copyData As CStageData = New CStageData
	Private modified As Boolean
	
	''' <summary>
	''' VB bounds are upper indices, so this holds 14×12×16 integers.
	''' </summary>
	Private presetStageMap(13, 11, 15) As Integer
	Private presetPlayerMap(4, 15) As Ipair
	Private presetInitItem(4) As CItemSet
	Private presetArrangeItem(9) As CItemSet
	
	Private selectedMap As Integer
	
	Private mapText(23) As String
	''' <summary>
	''' Indices 0–32 give 33 entries, matching initialItem and arrangedItem.
	''' </summary>
	Private itemText(32) As String
	Private initialItem(32) As NumericUpDown
	Private arrangedItem(32) As NumericUpDown
	Private densityRatio(5) As Double
	Private mapImage(23) As Bitmap
	
	Private edgeBlock As Bitmap
	Private previousPoint As Point
	Private allChangeFlag As Boolean

	Public Sub New()
		InitializeComponent()
	End Sub

	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		' Finally ensures the base form is disposed even if components.Dispose throws.
		Try
			If disposing AndAlso components IsNot Nothing Then
				components.Dispose()
			End If
		Finally
			MyBase.Dispose(disposing)
		End Try
	End Sub
End Class
