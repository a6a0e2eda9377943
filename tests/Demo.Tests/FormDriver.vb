Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs Demo's main form as the program does, against the card stand-in, and closes and keeps
''' the text of every message box it shows.
''' </summary>
Public Module FormDriver
    Public ReadOnly Messages As New List(Of String)
    Private closer As System.Windows.Forms.Timer
    Private tracePath As String
    Private lastForm As Demo.MianForm

    ''' <summary>
    ''' A new MianForm, loaded and shown, with a fresh trace file and the given inputs active; the
    ''' one opened before it is closed, and its timers stopped, so that they no longer poll the card.
    ''' </summary>
    Public Function OpenForm(Optional cards As Integer = 1, Optional inputs As String = "") As Demo.MianForm
        Dim inputsPath = Path.GetTempFileName()
        File.WriteAllText(inputsPath, inputs)
        tracePath = Path.GetTempFileName()
        Environment.SetEnvironmentVariable("ADT8960_CARDS", CStr(cards))
        Environment.SetEnvironmentVariable("ADT8960_INPUTS", inputsPath)
        Environment.SetEnvironmentVariable("ADT8960_TRACE", tracePath)
        Messages.Clear()
        If closer IsNot Nothing Then closer.Dispose()
        closer = New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler closer.Tick, AddressOf CloseMessageBoxes
        closer.Start()
        If lastForm IsNot Nothing Then
            lastForm.Timer1.Dispose()
            lastForm.Timer2.Dispose()
            lastForm.Dispose()
        End If
        lastForm = New Demo.MianForm()
        lastForm.Show()
        Application.DoEvents()
        Return lastForm
    End Function

    Private Sub CloseMessageBoxes(sender As Object, e As EventArgs)
        For Each box In Application.OpenForms.Cast(Of Form)().ToList()
            Dim text = box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If text IsNot Nothing Then
                Messages.Add(CStr(text.GetValue(box)))
                box.Close()
            End If
        Next
    End Sub

    ''' <summary>Brings the button's tab page to the front, as a user must, and clicks it.</summary>
    Public Sub Click(button As Button)
        Dim parent = button.Parent
        While parent IsNot Nothing AndAlso TypeOf parent IsNot TabPage
            parent = parent.Parent
        End While
        If parent IsNot Nothing Then CType(parent.Parent, TabControl).SelectedTab = CType(parent, TabPage)
        button.PerformClick()
    End Sub

    ''' <summary>Sets the lines the stand-in reads as active.</summary>
    Public Sub SetInputs(inputs As String)
        File.WriteAllText(Environment.GetEnvironmentVariable("ADT8960_INPUTS"), inputs)
    End Sub

    ''' <summary>The card calls made since the form was opened, or since the last ClearTrace.</summary>
    Public Function Trace() As String()
        Return File.ReadAllLines(tracePath)
    End Function

    ''' <summary>The commands sent to the card: the trace less the reads that the timers poll.</summary>
    Public Function Commands() As String()
        Return Trace().Where(Function(line) Not line.StartsWith("adt8960_get_") AndAlso Not line.StartsWith("adt8960_read_")).ToArray()
    End Function

    Public Sub ClearTrace()
        File.WriteAllText(tracePath, "")
    End Sub

    ''' <summary>Runs the form's messages until the condition holds; False after the given seconds.</summary>
    Public Function WaitFor(condition As Func(Of Boolean), Optional seconds As Double = 5) As Boolean
        Dim until = DateTime.Now.AddSeconds(seconds)
        While Not condition()
            If DateTime.Now > until Then Return False
            Application.DoEvents()
            Thread.Sleep(10)
        End While
        Return True
    End Function

    ''' <summary>Lets the form run for the given seconds.</summary>
    Public Sub Pause(seconds As Double)
        WaitFor(Function() False, seconds)
    End Sub

    Public Sub Tick(form As Demo.MianForm, axes As String)
        For Each box In {form.CheckAxiX, form.CheckAxiY, form.CheckAxiZ, form.CheckAxiA, form.CheckAxiB, form.CheckAxiC}
            box.Checked = axes.Contains(box.Name.Last())
        Next
    End Sub

    ''' <summary>
    ''' Runs the action once, from the form's message loop, as soon as the condition holds, or
    ''' after the given seconds if it never does.
    ''' </summary>
    Public Sub AsSoonAs(condition As Func(Of Boolean), action As Action, Optional seconds As Double = 5)
        Dim until = DateTime.Now.AddSeconds(seconds)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 10}
        AddHandler timer.Tick, Sub()
                                   If Not condition() AndAlso DateTime.Now < until Then Return
                                   timer.Stop()
                                   action()
                               End Sub
        timer.Start()
    End Sub

    Public Function Idle() As Boolean
        Dim moving As Integer
        Return Enumerable.Range(1, 6).All(Function(axis) Demo.adt8960m.adt8960_get_status(0, axis, moving) = 0 AndAlso moving = 0)
    End Function

    Public Function LogicalPos(axis As Integer) As Integer
        Dim pos As Integer
        Demo.adt8960m.adt8960_get_command_pos(0, axis, pos)
        Return pos
    End Function
End Module
