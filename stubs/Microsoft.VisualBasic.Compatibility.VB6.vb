' Stand-in for Microsoft.VisualBasic.Compatibility.VB6, the Visual Basic 6 compatibility library,
' which is not on this machine. It holds only what the program calls: Format, GetPath and
' TwipsToPixelsY, and the control arrays that the upgraded forms declare (LabelArray,
' GroupBoxArray, PictureBoxArray, ButtonArray) with SetIndex and the events that Handles clauses
' name. An array event is raised with the member control as its sender.

Namespace Global.Microsoft.VisualBasic.Compatibility.VB6

    Public Module Support

        Public Function Format(ByVal Expression As Object, Optional ByVal Style As String = "") As String
            Return Strings.Format(Expression, Style)
        End Function

        ' The folder of the program, with no separator at its end.
        Public Function GetPath() As String
            Return IO.Path.GetDirectoryName(GetType(Support).Assembly.Location)
        End Function

        Public Function TwipsToPixelsY(ByVal Y As Double) As Double
            Using g As Drawing.Graphics = Drawing.Graphics.FromHwnd(IntPtr.Zero)
                Return Y * g.DpiY / 1440
            End Using
        End Function

    End Module

    Public MustInherit Class BaseControlArray(Of T As Control)
        Inherits ComponentModel.Component
        Implements ComponentModel.ISupportInitialize

        Protected ReadOnly Members As New Collections.Generic.Dictionary(Of Short, T)

        Public Sub New(ByVal Container As ComponentModel.IContainer)
            If Container IsNot Nothing Then Container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal o As T, ByVal Index As Short)
            Members(Index) = o
            HookUpEvents(o)
        End Sub

        Protected Overridable Sub HookUpEvents(ByVal o As T)
        End Sub

        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub

    End Class

    Public Class LabelArray
        Inherits BaseControlArray(Of Label)

        Public Sub New(ByVal Container As ComponentModel.IContainer)
            MyBase.New(Container)
        End Sub

    End Class

    Public Class PictureBoxArray
        Inherits BaseControlArray(Of PictureBox)

        Public Sub New(ByVal Container As ComponentModel.IContainer)
            MyBase.New(Container)
        End Sub

    End Class

    Public Class ButtonArray
        Inherits BaseControlArray(Of Button)

        Public Event Click As EventHandler

        Public Sub New(ByVal Container As ComponentModel.IContainer)
            MyBase.New(Container)
        End Sub

        Protected Overrides Sub HookUpEvents(ByVal o As Button)
            AddHandler o.Click, Sub(sender, e) RaiseEvent Click(sender, e)
        End Sub

    End Class

    Public Class GroupBoxArray
        Inherits BaseControlArray(Of GroupBox)

        Public Event HelpRequested As HelpEventHandler

        Public Sub New(ByVal Container As ComponentModel.IContainer)
            MyBase.New(Container)
        End Sub

        ' A member's own handler that has already answered the request is not repeated.
        Protected Overrides Sub HookUpEvents(ByVal o As GroupBox)
            AddHandler o.HelpRequested, Sub(sender, e)
                                            If Not e.Handled Then RaiseEvent HelpRequested(sender, e)
                                        End Sub
        End Sub

    End Class

End Namespace
