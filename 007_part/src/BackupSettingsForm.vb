Option Strict Off
Option Explicit On

Partial Class BackupSettingsForm

End Class
