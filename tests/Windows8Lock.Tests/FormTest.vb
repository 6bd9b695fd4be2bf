Imports System.Configuration
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Runs each test on a thread of its own, so the program's default form instances (kept per
''' thread) start fresh, and puts back the settings a test changed.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Private ReadOnly saved As New Dictionary(Of String, Object)

    Friend Shared ReadOnly Property Settings As Global.Windows8Lock.My.MySettings
        Get
            Return Global.Windows8Lock.My.MySettings.Default
        End Get
    End Property

    Friend Shared ReadOnly Property Forms As Global.Windows8Lock.My.MyProject.MyForms
        Get
            Return Global.Windows8Lock.My.MyProject.Forms
        End Get
    End Property

    Protected Sub New()
        For Each p As SettingsProperty In Settings.Properties
            saved(p.Name) = Settings(p.Name)
        Next
        Settings.times = "1"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each name In saved.Keys
            Settings(name) = saved(name)
        Next
        Settings.Save()
    End Sub

    Protected Shared Sub OnUiThread(body As Action)
        Dim failure As Exception = Nothing
        Dim t As New Thread(Sub()
                                Try
                                    body()
                                Catch ex As Exception
                                    failure = ex
                                Finally
                                    For Each field In Forms.GetType().GetFields()
                                        TryCast(field.GetValue(Forms), Form)?.Dispose()
                                    Next
                                End Try
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        t.Join()
        If failure IsNot Nothing Then ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Pumps messages, so timers tick, until done is true or the seconds pass.</summary>
    Protected Shared Function Pump(done As Func(Of Boolean), Optional seconds As Double = 5) As Boolean
        Dim stopAt = DateTime.Now.AddSeconds(seconds)
        While Not done() AndAlso DateTime.Now < stopAt
            Application.DoEvents()
            Thread.Sleep(5)
        End While
        Return done()
    End Function

    ''' <summary>Raises a control's event the way a user's input does, e.g. Raise(box, "OnClick", EventArgs.Empty).</summary>
    Protected Shared Sub Raise(target As Object, method As String, e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {e})
    End Sub

    ''' <summary>Presses a shortcut on a form, as its message loop hands the key on.</summary>
    Protected Shared Sub PressKeys(target As Form, keys As Keys)
        Dim key = Message.Create(target.Handle, &H100, New IntPtr(keys And Keys.KeyCode), IntPtr.Zero)
        Dim processCmdKey = GetType(Form).GetMethod("ProcessCmdKey", BindingFlags.Instance Or BindingFlags.NonPublic)
        Assert.True(CBool(processCmdKey.Invoke(target, {key, keys})))
    End Sub

    ''' <summary>A left-button press, for the mouse events.</summary>
    Protected Shared ReadOnly Property Press As New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)

    ''' <summary>Tells pictures apart by colour: each placeholder image has its own.</summary>
    Protected Shared Function ColourOf(picture As Image) As Color
        Return CType(picture, Bitmap).GetPixel(0, 0)
    End Function

    ''' <summary>Writes a PNG file of one colour and gives its path.</summary>
    Protected Shared Function TempPicture(colour As Color) As String
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".png")
        Using picture As New Bitmap(4, 4)
            Using g = Graphics.FromImage(picture)
                g.Clear(colour)
            End Using
            picture.Save(file, Imaging.ImageFormat.Png)
        End Using
        Return file
    End Function

    ''' <summary>A picture path whose file is gone, as when a chosen picture was moved or deleted.</summary>
    Protected Shared Function GonePicture() As String
        Return IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".png")
    End Function

    ''' <summary>Shows the lock screen as the program starts it and waits for its fade-in to end.</summary>
    Protected Shared Function StartLockScreen() As SuperWinLock
        Dim lock = Forms.SuperWinLock
        lock.Show()
        Assert.True(Pump(Function() Not lock.timer_opacity.Enabled))
        Return lock
    End Function
End Class
