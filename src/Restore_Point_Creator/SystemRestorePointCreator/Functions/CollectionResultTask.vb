' Declares an empty WPF application class with no members of its own.
Namespace Restore_Point_Creator.SystemRestorePointCreator.Functions

	Public Class CollectionResultTask
		Inherits System.Windows.Application

	End Class

End Namespace
