' Holds process-wide settings and shared window references in the Template module, along with
' small data classes. KeepCount is read by RemoveSurplusPoints, and EventAsync carries one shadow
' storage's figures out of ShadowStorage. StripInternal orders ListView rows by one column,
' comparing them as numbers, then as dates, then as text.
Imports System.IO
Imports System.Text.RegularExpressions
Imports Microsoft.VisualBasic

Namespace Restore_Point_Creator.SystemRestorePointCreator.Functions


Public Module Template

		Public Builtin As Boolean = False

		''' <summary>
		''' Built once, when the module is first used. The Compiled option costs time at that point
		''' but speeds each later match, and matching ignores case.
		''' </summary>
		Public Result As Regex = New Regex(AvailabilityEvent.Member, RegexOptions.IgnoreCase Or RegexOptions.Compiled)

		Public KeepCountEnabled As Boolean = False

		''' <summary>
		''' -10 means no limit and makes RemoveSurplusPoints skip deleting. As Int16, the value cannot exceed
		''' 32767.
		''' </summary>
		Public KeepCount As Int16 = -10

		Public DiskUsageWindow As My.CheckNews

		Public Sent As UriSubcategory

		Public StorageWindow As My.StoreGridDeployment

		Public Buffer As ArgsType


End Module

	Public Class EventAsync

		Public DiffVolume As String

		Public Volume As String

		''' <summary>
		''' The three byte counts stay zero when no storage was found.
		''' </summary>
		Public AllocatedSpace As Long

		Public MaxSpace As Long

		Public UsedSpace As Long


	End Class

	Public Class UriSubcategory
	End Class

	Public Class ArgsType
	End Class

End Namespace

Namespace My

	#Region "List View Sort"
	''' <summary>
	''' ListView sorter. Column holds the column index and Order holds the sort direction.
	''' </summary>
	Public Class StripInternal
		Implements IComparer

		Public Column As Integer
		Public Order As SortOrder

		Public Sub New(ByVal column As Integer, ByVal order As SortOrder)
			Me.Column = column
			Me.Order = order
		End Sub

		Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
			Dim xItem As ListViewItem = CType(x, ListViewItem)
			Dim yItem As ListViewItem = CType(y, ListViewItem)
			Dim xText As String
			' A row with fewer subitems than the column index uses a fallback text instead of
			' failing.
			If xItem.SubItems.Count > Me.Column Then
				xText = xItem.SubItems.Item(Me.Column).Text
			Else
				xText = [Property].Owner
			End If
			Dim yText As String
			If yItem.SubItems.Count > Me.Column Then
				yText = yItem.SubItems.Item(Me.Column).Text
			Else
				yText = [Property].Owner
			End If
			If (Me.Order = SortOrder.Ascending) Then
				' Both texts must parse as numbers, else both as dates, else a plain string
				' comparison is used, so mixed kinds compare as text. Example: "10" against "9"
				' sorts 10 after 9 as numbers, where text order would put "10" first.
				If (IsNumeric(xText) And IsNumeric(yText)) Then
					Return CDbl(xText).CompareTo(CDbl(yText))
				ElseIf (IsDate(xText) And IsDate(yText)) Then
					Return Date.Parse(xText).CompareTo(Date.Parse(yText))
				End If
				Return String.Compare(xText, yText)
			End If
			' Descending order swaps the operands of the same three comparisons instead of
			' negating the result.
			If (IsNumeric(xText) And IsNumeric(yText)) Then
				Return CDbl(yText).CompareTo(CDbl(xText))
			ElseIf (IsDate(xText) And IsDate(yText)) Then
				Return Date.Parse(yText).CompareTo(Date.Parse(xText))
			End If
			Return String.Compare(yText, xText)
		End Function

	End Class
	#End Region

End Namespace
