Imports System.IO
Imports System.Text.RegularExpressions
Imports Microsoft.VisualBasic

Namespace Restore_Point_Creator.SystemRestorePointCreator.Functions


''' <summary>
''' Application-wide state shared by the helper functions.
''' </summary>
Public Module Template

		Public Builtin As Boolean = False

		''' <summary>
		''' Compiled once at startup and case-insensitive, so later matches skip rebuilding it.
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

	''' <summary>
	''' Shadow storage figures for one volume. The sizes are Long so values past Integer range fit.
	''' </summary>
	Public Class EventAsync

		Public DiffVolume As String

		Public Volume As String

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
	''' ListView sorter. Error holds the column index and Unique holds the sort direction.
	''' </summary>
	Public Class StripInternal
		Implements IComparer

		Public [Error] As Integer
		Public Unique As SortOrder

		Public Sub New(ByVal file As Integer, ByVal index As SortOrder)
			Me.Error = file
			Unique = index
		End Sub

		Public Function Compare(ByVal source As Object, ByVal child As Object) As Integer Implements IComparer.Compare
			Dim item As ListViewItem = CType(source, ListViewItem)
			Dim list As ListViewItem = CType(child, ListViewItem)
			Dim s As String
			' Rows lacking the column compare as Property.Owner, so they sort together.
			If item.SubItems.Count > Me.Error Then
				s = item.SubItems.Item(Me.Error).Text
			Else
				s = [Property].Owner
			End If
			Dim str3 As String
			If list.SubItems.Count > Me.Error Then
				str3 = list.SubItems.Item(Me.Error).Text
			Else
				str3 = [Property].Owner
			End If
			If (Me.Unique = SortOrder.Ascending) Then
				' Numbers are tried before dates, so "9" sorts before "10". Pairs of mixed kinds
				' fall back to text comparison.
				If (IsNumeric(s) And IsNumeric(str3)) Then
					Dim num As Double = CDbl(s)
					Dim num2 As Double = CDbl(str3)
					Return num.CompareTo(num2)
				ElseIf (IsDate(s) And IsDate(str3)) Then
					Dim time As Date = Date.Parse(s)
					Dim time2 As Date = Date.Parse(str3)
					Return time.CompareTo(time2)
				End If
				Return String.Compare(s, str3)
			End If
			' Any order other than Ascending, including None, sorts descending by swapping the
			' operands.
			If (IsNumeric(s) And IsNumeric(str3)) Then
				Dim num3 As Double = CDbl(str3)
				Dim num4 As Double = CDbl(s)
				Return num3.CompareTo(num4)
			ElseIf (IsDate(s) And IsDate(str3)) Then
				Dim time3 As Date = Date.Parse(str3)
				Dim time4 As Date = Date.Parse(s)
				Return time3.CompareTo(time4)
			End If
			Return String.Compare(str3, s)
		End Function

	End Class
	#End Region

End Namespace
