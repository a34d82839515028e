Imports System.Threading
Public Class DbgTests
    <Fact>
    Public Sub Abre()
        Dim login As Form = Nothing, programa As Thread = Nothing
        Dim pdv = Abrir(login, programa)
        Dim m = Mensagem(5)
        If m IsNot Nothing Then Console.WriteLine("msg " & TextoDaMensagem(m)) : Responder(m, DialogResult.OK)
        pdv.Invoke(Sub()
                       AddHandler Application.ThreadException, Sub(o, ev) IO.File.WriteAllText("/tmp/till-run/threadexc.txt", ev.Exception.ToString())
                       AddHandler pdv.FormClosing, Sub(o, ev) IO.File.WriteAllText("/tmp/till-run/pdvclose.txt", ev.CloseReason.ToString() & vbLf & Environment.StackTrace)
                       AddHandler login.FormClosing, Sub(o, ev) IO.File.WriteAllText("/tmp/till-run/loginclose.txt", ev.CloseReason.ToString() & vbLf & Environment.StackTrace)
                   End Sub)
        Dim t As New Thread(Sub()
                                Try
                                    pdv.Invoke(Sub()
                                                   Console.WriteLine("in invoke")
                                                   Dim tr As New TabReceber
                                                   AddHandler tr.Load, Sub() Console.WriteLine("load")
                                                   AddHandler tr.Shown, Sub() Console.WriteLine("shown")
                                                   AddHandler tr.FormClosing, Sub(o, ev) Console.WriteLine("closing " & ev.CloseReason.ToString() & " forms=" & String.Join(",", Application.OpenForms.Cast(Of Form)().Select(Function(x) x.Name & ":" & x.Visible & ":" & x.IsDisposed)))
                                                   Try
                                                       tr.ShowDialog()
                                                   Catch ex As Exception
                                                       Console.WriteLine("EXC1 " & ex.ToString())
                                                   End Try
                                                   Console.WriteLine("after show " & tr.DialogResult.ToString())
                                               End Sub)
                                Catch ex As Exception
                                    Console.WriteLine("EXC " & ex.ToString())
                                End Try
                            End Sub)
        t.IsBackground = True
        t.Start()
        Thread.Sleep(10000)
        Console.WriteLine("forms: " & Application.OpenForms.Count)
    End Sub
End Class
