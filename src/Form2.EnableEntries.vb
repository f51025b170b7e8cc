' Re-enables a fixed set of text boxes on the form and repaints each one with one of four colours
' held in fields. The boxes fall into four groups of 21, and each group takes its background from
' its own field, so those four fields decide how the groups look apart on screen. The method only
' reads the fields, so whatever they hold when it runs is what the boxes show, and they must be
' set beforehand for the colours to mean anything. Each box gets the same two steps: it is enabled
' first, then coloured.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The four colour fields are typed Object, so each BackColor assignment below is a late-bound
    ''' conversion to Color made at run time. A field holding Nothing converts to the default Color
    ''' value. A field holding anything that is not a Color raises InvalidCastException at that
    ''' assignment.
    ''' </summary>
    Private col1Color As Object
    Private col2Color As Object
    Private col3Color As Object
    Private col4Color As Object

    ''' <summary>
    ''' Runs straight down the list with no branches or checks, so calling it again only sets the
    ''' same values again. If a colour conversion throws, the boxes earlier in the list stay enabled
    ''' and recoloured, while later ones are left as they were, because nothing is undone.
    ''' </summary>
    Public Sub EnableEntries()
        ' First group, 21 boxes, all painted with col1Color. The box numbers are not in order, so
        ' a box added to or moved on the form needs its two lines added to the right group here by
        ' hand.
        TextBox40.Enabled = True
        TextBox40.BackColor = col1Color
        TextBox41.Enabled = True
        TextBox41.BackColor = col1Color
        TextBox68.Enabled = True
        TextBox68.BackColor = col1Color
        TextBox67.Enabled = True
        TextBox67.BackColor = col1Color
        TextBox66.Enabled = True
        TextBox66.BackColor = col1Color
        TextBox65.Enabled = True
        TextBox65.BackColor = col1Color
        TextBox64.Enabled = True
        TextBox64.BackColor = col1Color
        TextBox63.Enabled = True
        TextBox63.BackColor = col1Color
        TextBox88.Enabled = True
        TextBox88.BackColor = col1Color
        TextBox87.Enabled = True
        TextBox87.BackColor = col1Color
        TextBox84.Enabled = True
        TextBox84.BackColor = col1Color
        TextBox86.Enabled = True
        TextBox86.BackColor = col1Color
        TextBox92.Enabled = True
        TextBox92.BackColor = col1Color
        TextBox93.Enabled = True
        TextBox93.BackColor = col1Color
        TextBox94.Enabled = True
        TextBox94.BackColor = col1Color
        TextBox95.Enabled = True
        TextBox95.BackColor = col1Color
        TextBox96.Enabled = True
        TextBox96.BackColor = col1Color
        TextBox103.Enabled = True
        TextBox103.BackColor = col1Color
        TextBox104.Enabled = True
        TextBox104.BackColor = col1Color
        TextBox105.Enabled = True
        TextBox105.BackColor = col1Color
        TextBox106.Enabled = True
        TextBox106.BackColor = col1Color

        ' Second group, 21 boxes, painted with col2Color. A box listed in more than one group
        ' would end up with the colour of the last group that sets it.
        TextBox27.Enabled = True
        TextBox27.BackColor = col2Color
        TextBox30.Enabled = True
        TextBox30.BackColor = col2Color
        TextBox44.Enabled = True
        TextBox44.BackColor = col2Color
        TextBox47.Enabled = True
        TextBox47.BackColor = col2Color
        TextBox50.Enabled = True
        TextBox50.BackColor = col2Color
        TextBox53.Enabled = True
        TextBox53.BackColor = col2Color
        TextBox56.Enabled = True
        TextBox56.BackColor = col2Color
        TextBox59.Enabled = True
        TextBox59.BackColor = col2Color
        TextBox62.Enabled = True
        TextBox62.BackColor = col2Color
        TextBox83.Enabled = True
        TextBox83.BackColor = col2Color
        TextBox80.Enabled = True
        TextBox80.BackColor = col2Color
        TextBox77.Enabled = True
        TextBox77.BackColor = col2Color
        TextBox74.Enabled = True
        TextBox74.BackColor = col2Color
        TextBox71.Enabled = True
        TextBox71.BackColor = col2Color
        TextBox91.Enabled = True
        TextBox91.BackColor = col2Color
        TextBox102.Enabled = True
        TextBox102.BackColor = col2Color
        TextBox118.Enabled = True
        TextBox118.BackColor = col2Color
        TextBox115.Enabled = True
        TextBox115.BackColor = col2Color
        TextBox112.Enabled = True
        TextBox112.BackColor = col2Color
        TextBox109.Enabled = True
        TextBox109.BackColor = col2Color
        TextBox99.Enabled = True
        TextBox99.BackColor = col2Color

        ' Third group, 21 boxes, painted with col3Color.
        TextBox28.Enabled = True
        TextBox28.BackColor = col3Color
        TextBox31.Enabled = True
        TextBox31.BackColor = col3Color
        TextBox43.Enabled = True
        TextBox43.BackColor = col3Color
        TextBox46.Enabled = True
        TextBox46.BackColor = col3Color
        TextBox49.Enabled = True
        TextBox49.BackColor = col3Color
        TextBox52.Enabled = True
        TextBox52.BackColor = col3Color
        TextBox55.Enabled = True
        TextBox55.BackColor = col3Color
        TextBox58.Enabled = True
        TextBox58.BackColor = col3Color
        TextBox61.Enabled = True
        TextBox61.BackColor = col3Color
        TextBox82.Enabled = True
        TextBox82.BackColor = col3Color
        TextBox79.Enabled = True
        TextBox79.BackColor = col3Color
        TextBox76.Enabled = True
        TextBox76.BackColor = col3Color
        TextBox73.Enabled = True
        TextBox73.BackColor = col3Color
        TextBox70.Enabled = True
        TextBox70.BackColor = col3Color
        TextBox90.Enabled = True
        TextBox90.BackColor = col3Color
        TextBox117.Enabled = True
        TextBox117.BackColor = col3Color
        TextBox114.Enabled = True
        TextBox114.BackColor = col3Color
        TextBox111.Enabled = True
        TextBox111.BackColor = col3Color
        TextBox108.Enabled = True
        TextBox108.BackColor = col3Color
        TextBox101.Enabled = True
        TextBox101.BackColor = col3Color
        TextBox98.Enabled = True
        TextBox98.BackColor = col3Color

        ' Fourth and last group, 21 boxes, painted with col4Color. Because it runs last, a bad
        ' value in col4Color fails only after the other three groups are already done.
        TextBox29.Enabled = True
        TextBox29.BackColor = col4Color
        TextBox32.Enabled = True
        TextBox32.BackColor = col4Color
        TextBox42.Enabled = True
        TextBox42.BackColor = col4Color
        TextBox45.Enabled = True
        TextBox45.BackColor = col4Color
        TextBox48.Enabled = True
        TextBox48.BackColor = col4Color
        TextBox51.Enabled = True
        TextBox51.BackColor = col4Color
        TextBox54.Enabled = True
        TextBox54.BackColor = col4Color
        TextBox57.Enabled = True
        TextBox57.BackColor = col4Color
        TextBox60.Enabled = True
        TextBox60.BackColor = col4Color
        TextBox81.Enabled = True
        TextBox81.BackColor = col4Color
        TextBox78.Enabled = True
        TextBox78.BackColor = col4Color
        TextBox75.Enabled = True
        TextBox75.BackColor = col4Color
        TextBox72.Enabled = True
        TextBox72.BackColor = col4Color
        TextBox69.Enabled = True
        TextBox69.BackColor = col4Color
        TextBox89.Enabled = True
        TextBox89.BackColor = col4Color
        TextBox116.Enabled = True
        TextBox116.BackColor = col4Color
        TextBox113.Enabled = True
        TextBox113.BackColor = col4Color
        TextBox110.Enabled = True
        TextBox110.BackColor = col4Color
        TextBox107.Enabled = True
        TextBox107.BackColor = col4Color
        TextBox100.Enabled = True
        TextBox100.BackColor = col4Color
        TextBox97.Enabled = True
        TextBox97.BackColor = col4Color
    End Sub

End Class
