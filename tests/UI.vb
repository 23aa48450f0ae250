Imports System.Collections.Concurrent
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms on one thread that stays alive across tests, the way the program
''' runs them on its one UI thread. While an action runs, a timer answers every MessageBox with
''' Answer and records its caption and text in Boxes.
''' </summary>
Public Module UI
    Private worker As Thread
    Private ReadOnly work As New BlockingCollection(Of Action)
    Public ReadOnly Boxes As New List(Of String)
    Public Answer As DialogResult = DialogResult.OK

    Friend ReadOnly Property Forms As Loupe2015.My.MyProject.MyForms
        Get
            Return Loupe2015.My.MyProject.Forms
        End Get
    End Property

    Public Sub Run(act As Action)
        If worker Is Nothing Then
            worker = New Thread(Sub()
                                    For Each a In work.GetConsumingEnumerable()
                                        a()
                                    Next
                                End Sub)
            worker.IsBackground = True
            worker.SetApartmentState(ApartmentState.STA)
            worker.Start()
        End If
        Dim failure As Exception = Nothing
        Using done As New ManualResetEventSlim()
            work.Add(Sub()
                         Dim timer As New System.Windows.Forms.Timer With {.Interval = 50}
                         AddHandler timer.Tick, AddressOf AnswerBoxes
                         timer.Start()
                         Try
                             Boxes.Clear()
                             act()
                             Application.DoEvents()
                         Catch ex As Exception
                             failure = ex
                         Finally
                             timer.Stop()
                             timer.Dispose()
                             done.Set()
                         End Try
                     End Sub)
            done.Wait()
        End Using
        Answer = DialogResult.OK
        If failure IsNot Nothing Then Throw New Exception(failure.ToString(), failure)
    End Sub

    ''' <summary>
    ''' Closes every open form and gives the next test a fresh start: new default instances, the
    ''' globals of Module1 as at program start, and HOME at an empty temporary folder.
    ''' </summary>
    Public Sub CloseAll()
        Run(Sub()
                For Each f In Application.OpenForms.Cast(Of Form).ToList()
                    f.Close()
                Next
            End Sub)
        For Each f In GetType(Loupe2015.Module1).GetFields(Reflection.BindingFlags.Public Or Reflection.BindingFlags.Static)
            Dim value = f.GetValue(Nothing)
            If TypeOf value Is Array Then
                Dim a = CType(value, Array)
                f.SetValue(Nothing, Array.CreateInstance(f.FieldType.GetElementType(), Enumerable.Range(0, a.Rank).Select(Function(r) a.GetLength(r)).ToArray()))
            Else
                f.SetValue(Nothing, If(f.FieldType.IsValueType, Activator.CreateInstance(f.FieldType), Nothing))
            End If
        Next
        Dim home = Path.Combine(Path.GetTempPath(), "loupe-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(home)
        Environment.SetEnvironmentVariable("HOME", home)
    End Sub

    Private Sub AnswerBoxes(sender As Object, e As EventArgs)
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                Boxes.Add(f.Text & ":" & CStr(text?.GetValue(f)))
                f.DialogResult = Answer
            End If
        Next
    End Sub
End Module
