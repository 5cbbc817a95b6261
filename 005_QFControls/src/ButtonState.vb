''' <summary>
''' Values are implicit, Normal 0 through Checked 3; reordering renumbers them.
''' </summary>
Public Enum ButtonState

    Normal
    '正常状态
    MouseMove
    '鼠标掠过
    MouseDown
    '鼠标按下

    Checked
    '选中
End Enum
