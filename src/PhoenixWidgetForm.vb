Imports System.IO
Imports System.Drawing.Drawing2D

Public Class PhoenixWidgetForm

    ''' <summary>
    ''' Sizes and colours the widget from Form1's settings controls, then fills its list from
    ''' Form1's example ListView. Width follows TrackBar1 and height follows TrackBar2. For example,
    ''' with TrackBar1 at 100 the icon box is 100x100 and the form is 120 wide. With TrackBar2 at
    ''' 300 the form is 320 high and the list 255 high.
    ''' </summary>
    Private Sub PhoenixWidgetForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.ListView1.ForeColor = Color.FromName(Form1.Phoenix_Widget_Font_Color_ComboBox.Text)
        Me.Top_Icon_PictureBox.Width = Form1.Phoenix_Widget_Size_TrackBar1.Value
        Me.Top_Icon_PictureBox.Height = Form1.Phoenix_Widget_Size_TrackBar1.Value
        Me.ListView1.Location = New Point(0, Me.Top_Icon_PictureBox.Bottom)
        Me.Width = Form1.Phoenix_Widget_Size_TrackBar1.Value + 20
        Me.ListView1.Width = Me.Width
        Me.Height = Form1.Phoenix_Widget_Size_TrackBar2.Value + 20
        Me.ListView1.Height = Me.Height - 65
        Me.BackColor = Color.FromArgb(35, 35, 35)
        Me.ListView1.BackColor = Color.FromArgb(35, 35, 35)
        Me.Top_Icon_PictureBox.ImageLocation = Form1.Phoenix_Widget_Top_Icon_PictureBox_Example.ImageLocation
        ' Runs after the final size is set, because the clipping region is computed from the
        ' current Width and Height.
        SetCutCornerShape(Me, 5)

        ' Each copied item keeps the source's text, image key and Tag path. The image is
        ' registered under that same key, which links item and icon.
        For Each RealListViewItem As ListViewItem In Form1.Phoenix_Widget_ListView1_Example.Items
            Dim realTag As String = CStr(RealListViewItem.Tag)
            'Get the real tag and text from the ListView.
            Dim keyname As String = RealListViewItem.ImageKey
            Dim MyListViewItem As ListViewItem = New ListViewItem(RealListViewItem.Text)
            MyListViewItem.ImageKey = keyname
            MyListViewItem.Tag = realTag
            ' The item is added before its icon is extracted. If extraction throws, the item stays
            ' without an image, the exception is discarded and the loop moves on.
            Me.ListView1.Items.Add(MyListViewItem)
            Try
                ' A folder path uses the icon associated with Form1's custom folder picture
                ' location. Any other path uses the icon associated with itself.
                If Directory.Exists(realTag) Then
                    Dim ico As Icon = Icon.ExtractAssociatedIcon(Form1.Phoenix_Organiser_Custom_Folder_PictureBox.ImageLocation)
                    Me.ImageList1.Images.Add(keyname, ico.ToBitmap)
                    ' The image list holds the bitmap from ToBitmap, so the Icon can be disposed
                    ' straight away.
                    ico.Dispose()

                Else
                    Dim ico As Icon = Icon.ExtractAssociatedIcon(realTag)
                    Me.ImageList1.Images.Add(keyname, ico.ToBitmap)
                    ico.Dispose()
                End If

            Catch ex As Exception

            End Try

        Next
    End Sub

    ''' <summary>
    ''' Negated press point inside the top icon. It is set on MouseDown and read on every
    ''' left-button MouseMove.
    ''' </summary>
    Private mouseOffset As Point

    Private Sub Top_Icon_PictureBox_MouseMove(sender As Object, e As MouseEventArgs) Handles Top_Icon_PictureBox.MouseMove
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            Dim mousePos = MousePosition
            ' MousePosition is in screen coordinates, so the form's top-left is placed at the
            ' cursor minus the grab point. For example, a grab at (10,5) with the cursor at
            ' (500,300) puts the form at (490,295).
            mousePos.Offset(mouseOffset.X, mouseOffset.Y)
            Me.Location = mousePos
        End If

    End Sub

    Private Sub Top_Icon_PictureBox_MouseDown(sender As Object, e As MouseEventArgs) Handles Top_Icon_PictureBox.MouseDown

        mouseOffset = New Point(-e.X, -e.Y)

    End Sub

    Private Sub Top_Icon_PictureBox_MouseEnter(sender As Object, e As EventArgs) Handles Top_Icon_PictureBox.MouseEnter
        ' Only with the unfocus option checked and the list hidden does hovering set opacity to
        ' 0.8. The matching MouseLeave handler sets it to 0.5. An expanded widget keeps its
        ' opacity.
        If Form1.Phoenix_Widget_Unfocus_CheckBox.Checked = True Then
            If Me.ListView1.Visible Then
                Exit Sub
            Else
                Me.Opacity = 0.8
            End If
        End If

    End Sub

    Private Sub Top_Icon_PictureBox_MouseLeave(sender As Object, e As EventArgs) Handles Top_Icon_PictureBox.MouseLeave
        If Form1.Phoenix_Widget_Unfocus_CheckBox.Checked = True Then
            If Me.ListView1.Visible Then
                Exit Sub
            Else
                Me.Opacity = 0.5
            End If
        End If
    End Sub


    ''' <summary>
    ''' Toggles between a collapsed 64x64 icon-only window and the expanded list. The expanded size
    ''' is re-read from Form1's trackbars, so changes there apply on the next expand.
    ''' </summary>
    Private Sub Top_Icon_PictureBox_DoubleClick(sender As Object, e As EventArgs) Handles Top_Icon_PictureBox.DoubleClick
        If Me.ListView1.Visible Then
            ListView1.Visible = False
            Me.Height = 64
            Me.Width = 64
            Top_Icon_PictureBox.Location = New Point(2, 2)
            SetCutCornerShape(Me, 5)

        ElseIf Me.ListView1.Visible = False Then
            ListView1.Visible = True
            Me.Height = Form1.Phoenix_Widget_Size_TrackBar2.Value + 20
            Me.ListView1.Height = Me.Height - 65
            Me.Width = Form1.Phoenix_Widget_Size_TrackBar1.Value + 20
            Top_Icon_PictureBox.Location = New Point(10, 0)
            SetCutCornerShape(Me, 5)
        End If

    End Sub
    Public Sub SetCutCornerShape(ByVal form As Form, ByVal cornerCut As Integer)
        ' The cut is capped at a quarter of the shorter side. A 64x64 window gets min(5,16)=5,
        ' while a form 12 pixels high would get 3.
        Dim radius As Integer = Math.Min(cornerCut, Math.Min(form.Width, form.Height) \ 4)
        Dim width As Integer = form.Width
        Dim height As Integer = form.Height
        ' Create cut corner shape.
        Dim shape As New GraphicsPath()
        ' Lines added to one figure are joined end to start, which draws the diagonal corner cuts
        ' between the four edges. CloseFigure adds the last diagonal.
        shape.AddLine(radius, 0, width - radius, 0)
        shape.AddLine(width, radius, width, height - radius)
        shape.AddLine(width - radius, height, radius, height)
        shape.AddLine(0, height - radius, 0, radius)
        shape.CloseFigure()
        ' Drawing and mouse input outside this shape no longer reach the window.
        form.Region = New Region(shape)

    End Sub

    Private Sub Top_Icon_PictureBox_Click(sender As Object, e As EventArgs) Handles Top_Icon_PictureBox.Click

    End Sub
End Class
