' Holds timing counters, a closing flag and a SoundPlayer for the popup, with Option Strict
' forbidding implicit narrowing conversions.
Option Strict On
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D
Imports System.Media

Partial Friend Class ReminderPopupForm

    Private Const OneSecond As Int32 = 1000

    Private _elapsed As Integer
    Private _elapsedMode As Integer
    Private _delayTime As Integer
    Private _waitTime As Integer
    Private _isClosing As Boolean

    Private _player As SoundPlayer
End Class
