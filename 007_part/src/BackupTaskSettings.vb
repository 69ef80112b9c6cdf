' Holds one settings record per instance and one schedule-enabled flag shared by all instances.
Option Strict Off
Option Explicit On
Friend Class BackupTaskSettings
	
	Public Settings As SettingsRecord
	Public Shared IsScheduleEnabled As Boolean
	
	
	Public Enum BackupTargetKind
		Schedule
		Item
	End Enum
	
	
End Class
