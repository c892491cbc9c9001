' Stand-in for mirabyte.Mobile.TouchControls, a touch control library for Windows Mobile that no
' package registry serves. It holds only the members that landeFen's forms use and does their work
' with plain Windows Forms drawing and mouse events.

Namespace mirabyte.Mobile.TouchControls

    ''' <summary>
    ''' Keeps the license key that the program sets. The stand-in accepts no key as valid, and
    ''' nothing depends on one.
    ''' </summary>
    Public NotInheritable Class LicenseManager
        Public Shared ReadOnly Property Instance As New LicenseManager()
        Public Property LicenseKey As String
    End Class

    ''' <summary>
    ''' Finds an image by a name such as "_landeFen.Resources.close_50_h": the resource base name
    ''' before the last dot, the resource after it.
    ''' </summary>
    Friend Module ResourceImages
        Private ReadOnly cache As New Dictionary(Of String, Image)

        Function Find(ByVal resourceAssembly As Assembly, ByVal name As String) As Image
            Dim dot As Integer = If(name Is Nothing, -1, name.LastIndexOf("."c))
            If resourceAssembly Is Nothing OrElse dot < 0 Then Return Nothing
            Dim key As String = resourceAssembly.FullName & "|" & name
            If Not cache.ContainsKey(key) Then
                Dim manager As New ResourceManager(name.Substring(0, dot), resourceAssembly)
                cache(key) = TryCast(manager.GetObject(name.Substring(dot + 1)), Image)
            End If
            Return cache(key)
        End Function
    End Module

    ''' <summary>
    ''' What TitleBar and ButtonBar share: a stretched background image and a button image at each
    ''' end. A tap anywhere on the bar raises Click.
    ''' </summary>
    Public MustInherit Class Bar
        Inherits Control

        Public Property ResourceAssembly As Assembly
        Public Property LicenseKey As String
        Public Property LeftButtonImage As String
        Public Property LeftButtonImageDown As String
        Public Property LeftButtonShow As Boolean
        Public Property RightButtonImage As String
        Public Property RightButtonImageDown As String
        Public Property RightButtonShow As Boolean
        Public Property SpaceLeft As Integer
        Public Property SpaceRight As Integer

        Protected Sub New()
            BackgroundImageLayout = ImageLayout.Stretch
        End Sub

        Protected ReadOnly Property LeftImage As Image
            Get
                Return If(LeftButtonShow, ResourceImages.Find(ResourceAssembly, LeftButtonImage), Nothing)
            End Get
        End Property

        Protected ReadOnly Property RightImage As Image
            Get
                Return If(RightButtonShow, ResourceImages.Find(ResourceAssembly, RightButtonImage), Nothing)
            End Get
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim leftButton As Image = LeftImage, rightButton As Image = RightImage
            If leftButton IsNot Nothing Then
                e.Graphics.DrawImage(leftButton, SpaceLeft, (Height - leftButton.Height) \ 2)
            End If
            If rightButton IsNot Nothing Then
                e.Graphics.DrawImage(rightButton, Width - SpaceRight - rightButton.Width, (Height - rightButton.Height) \ 2)
            End If
        End Sub
    End Class

    ''' <summary>
    ''' The bar at the top of a screen: its Text between the two buttons.
    ''' </summary>
    Public Class TitleBar
        Inherits Bar

        Public Property TitleText As String
        Public Property LeftButtonTextSpacing As Integer
        Public Property RightButtonTextSpacing As Integer
        Public Property HorizontalAlignment As StringAlignment
        Public Property VerticalAlignment As StringAlignment

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim leftButton As Image = LeftImage, rightButton As Image = RightImage
            Dim left As Integer = SpaceLeft + LeftButtonTextSpacing
            If leftButton IsNot Nothing Then left += leftButton.Width
            Dim right As Integer = Width - SpaceRight - RightButtonTextSpacing
            If rightButton IsNot Nothing Then right -= rightButton.Width
            Using brush As New SolidBrush(ForeColor), format As New StringFormat()
                format.Alignment = HorizontalAlignment
                format.LineAlignment = VerticalAlignment
                e.Graphics.DrawString(Text, Font, brush, Rectangle.FromLTRB(left, 0, right, Height), format)
            End Using
        End Sub
    End Class

    ''' <summary>
    ''' The bar at the bottom of a screen, with its buttons only.
    ''' </summary>
    Public Class ButtonBar
        Inherits Bar

        Public Enum ButtonAlignment
            Center
        End Enum

        Public Property HorizontalAlignment As ButtonAlignment
    End Class

    ''' <summary>
    ''' A list of rows ItemHeight high. Dragging by more than MoveThreshold pixels scrolls it; a tap
    ''' on a row selects that row, and a tap below the last row selects none (-1).
    ''' </summary>
    Public Class TouchListBox
        Inherits Control

        Public Enum DrawModes
            Normal
        End Enum

        Public Class TouchListItem
            Public Property Text As String
            Public Property SubText As String
            Public Property ItemIcon As String
            Public Property ResourceAssembly As Assembly
            Public Property ShowItemIcon As Boolean
        End Class

        Public Event SelectedIndexChanged(ByVal sender As Object, ByVal newSelectedIndex As Integer, ByVal oldSelectedIndex As Integer)

        Public ReadOnly Property Items As New List(Of TouchListItem)
        Public Property DrawMode As DrawModes
        Public Property HorizontalAlignment As StringAlignment
        Public Property VerticalAlignment As StringAlignment
        Public Property ItemBackgroundColor As Color
        Public Property ItemBackgroundColor2 As Color
        Public Property ItemBackgroundColorSelected As Color
        Public Property ItemBackgroundImage As Image
        Public Property ItemBackgroundImage2 As Image
        Public Property ItemBackgroundImageSelected As Image
        Public Property ItemHeight As Integer = 50
        Public Property LicenseKey As String
        Public Property MoveThreshold As Integer
        Public Property ShowCategoryIcons As Boolean
        Public Property ShowIcons As Boolean
        Public Property ShowSubText As Boolean
        Public Property SpaceBetweenCategoryIconAndText As Integer
        Public Property SpaceBetweenIconAndText As Integer
        Public Property SpaceLeft As Integer
        Public Property SpaceRight As Integer
        Public Property TextColor As Color
        Public Property TextColorSelected As Color
        Public Property SubTextColor As Color
        Public Property SubTextColorSelected As Color
        Public Property SubTextFont As Font

        Private selected As Integer = -1
        Private scrollOffset As Integer
        Private pressY As Integer
        Private moved As Boolean

        Public Property SelectedIndex As Integer
            Get
                Return selected
            End Get
            Set(ByVal value As Integer)
                If value = selected Then Return
                Dim old As Integer = selected
                selected = value
                Invalidate()
                RaiseEvent SelectedIndexChanged(Me, value, old)
            End Set
        End Property

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            For index As Integer = 0 To Items.Count - 1
                Dim row As New Rectangle(0, index * ItemHeight - scrollOffset, Width, ItemHeight)
                If row.IntersectsWith(e.ClipRectangle) Then DrawItem(e.Graphics, Items(index), row, index = selected, index Mod 2 = 1)
            Next
        End Sub

        Private Sub DrawItem(ByVal g As Graphics, ByVal item As TouchListItem, ByVal row As Rectangle, ByVal isSelected As Boolean, ByVal isOdd As Boolean)
            Dim background As Image = If(isSelected, ItemBackgroundImageSelected, If(isOdd, ItemBackgroundImage2, ItemBackgroundImage))
            If background IsNot Nothing Then
                g.DrawImage(background, row)
            Else
                Using brush As New SolidBrush(If(isSelected, ItemBackgroundColorSelected, If(isOdd, ItemBackgroundColor2, ItemBackgroundColor)))
                    g.FillRectangle(brush, row)
                End Using
            End If
            Dim left As Integer = row.Left + SpaceLeft
            Dim icon As Image = If(ShowIcons AndAlso item.ShowItemIcon, ResourceImages.Find(item.ResourceAssembly, item.ItemIcon), Nothing)
            If icon IsNot Nothing Then
                g.DrawImage(icon, left, row.Top + (ItemHeight - icon.Height) \ 2)
                left += icon.Width + SpaceBetweenIconAndText
            End If
            Dim textArea As Rectangle = Rectangle.FromLTRB(left, row.Top, row.Right - SpaceRight, row.Bottom)
            Using format As New StringFormat(), textBrush As New SolidBrush(If(isSelected, TextColorSelected, TextColor))
                format.Alignment = HorizontalAlignment
                format.LineAlignment = VerticalAlignment
                If ShowSubText Then
                    textArea.Height \= 2
                    Using subBrush As New SolidBrush(If(isSelected, SubTextColorSelected, SubTextColor))
                        g.DrawString(item.SubText, If(SubTextFont, Font), subBrush, New Rectangle(textArea.Left, textArea.Bottom, textArea.Width, textArea.Height), format)
                    End Using
                End If
                g.DrawString(item.Text, Font, textBrush, textArea, format)
            End Using
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e)
            pressY = e.Y
            moved = False
        End Sub

        Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            If e.Button <> MouseButtons.Left OrElse (Not moved AndAlso Math.Abs(e.Y - pressY) <= MoveThreshold) Then Return
            moved = True
            scrollOffset = Math.Max(0, Math.Min(scrollOffset + pressY - e.Y, Items.Count * ItemHeight - Height))
            pressY = e.Y
            Invalidate()
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            If moved Then Return
            Dim index As Integer = (e.Y + scrollOffset) \ ItemHeight
            SelectedIndex = If(index < Items.Count, index, -1)
        End Sub
    End Class
End Namespace
