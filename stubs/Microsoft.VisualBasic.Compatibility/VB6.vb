' Stand-in for Microsoft.VisualBasic.Compatibility.VB6, the VB6 compatibility library, which cannot
' be had here. It holds only the members that MelriTra calls.
Namespace VB6
    Public Module Support
        ''' <summary>
        ''' Formats a date with a VB6 date style: m is the month, n the minute, h the hour 0 to 23.
        ''' </summary>
        Public Function Format(ByVal Expression As Object, ByVal Style As String) As String
            Dim netStyle As New System.Text.StringBuilder
            Dim i As Integer = 0
            Do While i < Style.Length
                Dim c As Char = Char.ToLowerInvariant(Style(i))
                Dim n As Integer = 1
                Do While i + n < Style.Length AndAlso Char.ToLowerInvariant(Style(i + n)) = c
                    n += 1
                Loop
                Select Case c
                    Case "y"c, "d"c, "s"c
                        netStyle.Append(c, n)
                    Case "h"c
                        netStyle.Append("H"c, n)
                    Case "m"c
                        netStyle.Append("M"c, n)
                    Case "n"c
                        netStyle.Append("m"c, n)
                    Case Else
                        netStyle.Append("\"c).Append(Style(i), 1)
                        n = 1
                End Select
                i += n
            Loop
            ' Expression must convert to a date here, while the library's Format also formats
            ' numbers and strings, and m is always the month here, where VB6 reads an m right
            ' after h as minutes.
            Return CDate(Expression).ToString(netStyle.ToString(), Globalization.CultureInfo.InvariantCulture)
        End Function

        Public Function PixelsToTwipsX(ByVal X As Double) As Double
            Using g As Drawing.Graphics = Drawing.Graphics.FromHwnd(IntPtr.Zero)
                Return X * 1440 / g.DpiX
            End Using
        End Function

        Public Function PixelsToTwipsY(ByVal Y As Double) As Double
            Using g As Drawing.Graphics = Drawing.Graphics.FromHwnd(IntPtr.Zero)
                Return Y * 1440 / g.DpiY
            End Using
        End Function
    End Module

    ''' <summary>
    ''' The controls of one control array, each under its index.
    ''' </summary>
    Public MustInherit Class BaseControlArray(Of T As Control)
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly controls As New Dictionary(Of Short, T)

        Protected Sub New(ByVal Container As IContainer)
            Container.Add(Me)
        End Sub

        Default Public ReadOnly Property Item(ByVal Index As Short) As T
            Get
                Return controls(Index)
            End Get
        End Property

        Public Sub SetIndex(ByVal o As T, ByVal Index As Short)
            controls(Index) = o
            HookUpEvents(o)
        End Sub

        Public Function GetIndex(ByVal o As T) As Short
            For Each entry As KeyValuePair(Of Short, T) In controls
                If entry.Value Is o Then Return entry.Key
            Next
            Throw New ArgumentException("The control is not in this control array.")
        End Function

        Protected Overridable Sub HookUpEvents(ByVal o As T)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ButtonArray
        Inherits BaseControlArray(Of Button)
        Public Event Click As EventHandler

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub

        Protected Overrides Sub HookUpEvents(ByVal o As Button)
            AddHandler o.Click, Sub(sender, e) RaiseEvent Click(sender, e)
        End Sub
    End Class

    Public Class TextBoxArray
        Inherits BaseControlArray(Of TextBox)
        Public Event Click As EventHandler

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub

        Protected Overrides Sub HookUpEvents(ByVal o As TextBox)
            AddHandler o.Click, Sub(sender, e) RaiseEvent Click(sender, e)
        End Sub
    End Class

    Public Class RadioButtonArray
        Inherits BaseControlArray(Of RadioButton)
        Public Event CheckedChanged As EventHandler
        Public Event MouseDown As MouseEventHandler

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub

        Protected Overrides Sub HookUpEvents(ByVal o As RadioButton)
            AddHandler o.CheckedChanged, Sub(sender, e) RaiseEvent CheckedChanged(sender, e)
            AddHandler o.MouseDown, Sub(sender, e) RaiseEvent MouseDown(sender, e)
        End Sub
    End Class

    Public Class LabelArray
        Inherits BaseControlArray(Of Label)

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Class GroupBoxArray
        Inherits BaseControlArray(Of GroupBox)

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class

    Public Class ComboBoxArray
        Inherits BaseControlArray(Of ComboBox)

        Public Sub New(ByVal Container As IContainer)
            MyBase.New(Container)
        End Sub
    End Class
End Namespace
