''' <summary>
''' Wraps a one-character status code, stored upper-cased, and derives from it a display color, a
''' plain English name and a combo box index. Each lookup is a chain of If tests over the same
''' eighteen codes. A new status therefore has to be added to all three chains, and its index must
''' match the position of its item in the combo box.
''' </summary>
Public Class Status
    Public statusColor As Color
    Public abbreviation As String
    Public text As String

    'Constructor: Gets color from the one char abbreviation passed in
    Public Sub New(ByVal abbreviation_ As String)
        ' Upper-casing makes "p" and "P" the same status. The color is computed only here, so
        ' changing abbreviation later leaves statusColor stale.
        abbreviation = abbreviation_.ToUpper()
        statusColor = getColor()
    End Sub

    'Return the display color of the current status
    Private Function getColor() As Color
        If abbreviation = "I" Then Return Color.FromArgb(221, 221, 221)
        If abbreviation = "T" Then Return Color.FromArgb(250, 192, 144)
        If abbreviation = "V" Then Return Color.FromArgb(178, 178, 178)
        If abbreviation = "C" Then Return Color.FromArgb(128, 128, 128)
        If abbreviation = "D" Then Return Color.FromArgb(95, 95, 95)
        If abbreviation = "L" Then Return Color.FromArgb(194, 214, 154)
        If abbreviation = "O" Then Return Color.FromArgb(255, 0, 0)
        If abbreviation = "H" Then Return Color.FromArgb(127, 127, 127)
        If abbreviation = "P" Then Return Color.FromArgb(0, 255, 204)
        If abbreviation = "S" Then Return Color.FromArgb(204, 102, 0)
        If abbreviation = "A" Then Return Color.FromArgb(148, 139, 84)
        If abbreviation = "F" Then Return Color.FromArgb(197, 190, 151)
        If abbreviation = "X" Then Return Color.FromArgb(255, 255, 0)
        If abbreviation = "Y" Then Return Color.FromArgb(0, 255, 0)
        If abbreviation = "B" Then Return Color.FromArgb(0, 0, 0)
        If abbreviation = "Z" Then Return Color.FromArgb(225, 225, 225)
        If abbreviation = "G" Then Return Color.FromArgb(122, 190, 152)
        ' Both "B" and "!" map to black, so color alone cannot tell them apart. An unknown code
        ' falls through every test, and the function then returns the default Color value,
        ' Color.Empty.
        If abbreviation = "!" Then Return Color.FromArgb(0, 0, 0)
    End Function

    'Return plain english of the current status
    Public Function getStatusString()
        If abbreviation = "I" Then Return "Illness"
        If abbreviation = "T" Then Return "Training"
        If abbreviation = "V" Then Return "Vacation leave"
        If abbreviation = "C" Then Return "Comp leave"
        If abbreviation = "D" Then Return "Disability"
        If abbreviation = "L" Then Return "Light Duty"
        If abbreviation = "O" Then Return "Overtime"
        If abbreviation = "H" Then Return "Holiday"
        If abbreviation = "P" Then Return "Patrol"
        If abbreviation = "S" Then Return "Suspended"
        If abbreviation = "A" Then Return "Admin Leave"
        If abbreviation = "F" Then Return "FH"
        If abbreviation = "X" Then Return "PST"
        If abbreviation = "Y" Then Return "Investigation"
        If abbreviation = "B" Then Return "Death Leave"
        If abbreviation = "Z" Then Return "Special Detail"
        If abbreviation = "G" Then Return "Crime Prevention"
        If abbreviation = "!" Then Return "Off Duty"
        ' An unknown code is echoed back instead of raising an error, for example "Q" gives "Q:
        ' UNDEFINED".
        Return (abbreviation & ": UNDEFINED")
    End Function

    Public Overrides Function ToString() As String
        ' Displaying a Status directly shows the code letter, such as "P", not its English name.
        Return abbreviation
    End Function

    'Return the index of this status on the employee properity window. Needing an integer so I can useit with the combo box select function
    Public Function getListBoxIndex() As Integer
        If abbreviation = "I" Then Return 0
        If abbreviation = "T" Then Return 1
        If abbreviation = "V" Then Return 2
        If abbreviation = "C" Then Return 3
        If abbreviation = "D" Then Return 4
        If abbreviation = "L" Then Return 5
        If abbreviation = "O" Then Return 6
        If abbreviation = "H" Then Return 7
        If abbreviation = "P" Then Return 8
        If abbreviation = "S" Then Return 9
        If abbreviation = "A" Then Return 10
        If abbreviation = "F" Then Return 11
        If abbreviation = "X" Then Return 12
        If abbreviation = "Y" Then Return 13
        If abbreviation = "B" Then Return 14
        If abbreviation = "Z" Then Return 15
        If abbreviation = "G" Then Return 16
        If abbreviation = "!" Then Return 17
        ' -1 marks an unknown code; assigned to a combo box SelectedIndex, it leaves nothing
        ' selected.
        Return -1
    End Function
End Class
