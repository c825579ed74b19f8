Imports System.Drawing.Printing
Imports System.Runtime.InteropServices


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class StartForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every WithEvents control below is Nothing until InitializeComponent assigns it.
    ''' Handles-bound event handlers attach only at that assignment, so no control may be touched
    ''' before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' disposing is False when called from a finalizer, and managed objects such as the
            ' container must be left alone then. components stays Nothing if the designer added
            ' nothing that needs it, hence the check.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' MyBase.Dispose runs in Finally so the window handle and child controls are released
            ' even when disposing the component container throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PrintToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents RegistrationLabel As ToolStripStatusLabel
    Friend WithEvents FullDocumentationToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As ToolStripSeparator
    Friend WithEvents ConfigurationOptionsToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As ToolStripSeparator
    Friend WithEvents ShowMe As ToolStripButton
    Friend WithEvents AboutTouchToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents CloseButton As Button
    Friend WithEvents InitCounterButton As Button

    ''' <summary>
    ''' For this code, GetKeyState returns a value whose low bit is 1 while Num Lock is toggled on.
    ''' The high bit only shows whether the key is physically down, so test the low bit for the lock
    ''' state.
    ''' </summary>
    Private Const VK_NUMLOCK As Integer = &H90
    ''' <summary>
    ''' The same rule applies to Caps Lock: the low bit of GetKeyState gives the toggle, not whether
    ''' the key is being held.
    ''' </summary>
    Private Const VK_CAPITAL As Integer = &H14
    ''' <summary>
    ''' The flags are bit values combined with Or, so an extended key-up is KEYEVENTF_EXTENDEDKEY Or
    ''' KEYEVENTF_KEYUP, which is 3.
    ''' </summary>
    Private Const KEYEVENTF_EXTENDEDKEY As Integer = &H1
    ''' <summary>
    ''' A simulated lock-key press needs a down event (flags without this bit) followed by an up
    ''' event with this bit set. Sending only the down leaves Windows treating the key as held.
    ''' </summary>
    Private Const KEYEVENTF_KEYUP As Integer = &H2

    ''' <summary>
    ''' ArrayList holds its items as Object, so characters read back from it need a conversion
    ''' before they are compared as text.
    ''' </summary>
    Dim record As New ArrayList()  ' an array to store characters typed for the current exercise
    Private ExLength As Integer    ' maximum length of the exercise, i.e. the maximum number of keystrokes the user should enter in the exercise 
    Private ExerciseChar As String ' stores the exercise to be typed 
    Private StartFlag As Integer   ' it is '1' if the exercise has started, 0 otherwise
    Private Spacing As Integer     ' it is set to the ascii value of the space key
    Private NextKeyFlag As Integer  ' it is '1' if the next keystroke is expected from the user, '0' otherwise
    Private CharCount As Integer    ' index to keep track of the current keystroke in the exercise
    Private NextEx As Boolean  ' it is true if the student is hitting the Stop -->Start combination to get to the next exercise
    Private MaxWpm As Integer     ' stores the maximum wpm achieved in the current course   
    Private keyEntered As String    ' used to store the ascii value of the keystroke
    ''' <summary>
    ''' It starts False, meaning no newline is expected before the first keystroke.
    ''' </summary>
    Private NewLineFlag As Boolean = False  ' flag to indicate the new line character is to be typed
    'declarations of variables that track statistics
    Private TotalKeyStrokes, TotalErrors, TotalTypingTime, Keystrokes, ExerciseErrors, TimeTaken As Integer ' variables used to calculate final statistics
    Private ExStartTime As DateTime     ' start time of the current exercise
    Private StudentFileName As String   ' Filename of current student database
    Private StudentFilNum As Integer    ' Number of the current student to enter data in the database 
    ''' <summary>
    ''' This is kept as a String rather than a Boolean, so comparing it with the live state from
    ''' GetKeyState needs a conversion.
    ''' </summary>
    Private initCapsLockState As String ' Holds the state of caps lock from the beginning of the course  
    Private InitNumLockState As String ' Holds the state of num lock from the beginning of the course

    ''' <summary>
    ''' Until it is assigned, SoundID holds 0, which is Beep.
    ''' </summary>
    Private SoundID As SoundOptions ' declare enumerated type variable SoundID 

    'Windows API call to simulate a keystroke
    Private Declare Unicode Function keybd_event Lib "user32.dll" (ByVal bVk As Integer, ByVal bScan As Integer, ByVal dwFlags As Integer, ByVal dwExtraInfo As Integer) As Boolean
    'bVk : Virtual 8 Bit Key Code
    'bScan : Scan Code of the key
    'dwFlags : 0            Key down
    '       KEYEVENTF_EXTENDEDKEY Extend code. Almost all extended keys send 0xE0 as the first code.

    <DllImport("user32.dll", CharSet:=CharSet.Unicode, SetLastError:=True)> _
    Private Shared Function GetKeyState(ByVal nVirtKey As Integer) As Short
    End Function


End Class
