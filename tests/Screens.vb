''' <summary>
''' Reaches into the program's screens as a click, change or tick would: their designer's controls and fields and
''' their event handlers are Friend or Private, some of them on a base screen (frmSensorView's views).
''' </summary>
Public Module Screens

    ''' <summary>The member Name of the object's own type or of the nearest base type that declares it.</summary>
    Private Function Member(Target As Object, Name As String) As MemberInfo
        Dim Owner As Type = Target.GetType
        Do
            Dim Found = Owner.GetMember(Name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly)
            If Found.Length > 0 Then Return Found(0)
            Owner = Owner.BaseType
        Loop
    End Function

    ''' <summary>A control or field of a screen, as its designer declares it.</summary>
    Public Function Part(Screen As Object, Name As String) As Object
        Dim Found = Member(Screen, Name)
        If TypeOf Found Is PropertyInfo Then Return CType(Found, PropertyInfo).GetValue(Screen)
        Return CType(Found, FieldInfo).GetValue(Screen)
    End Function

    ''' <summary>Runs the method Name of a screen, control or timer, Private and Protected ones too.</summary>
    Public Function RunMethod(Target As Object, Name As String, ParamArray Arguments As Object()) As Object
        Return CType(Member(Target, Name), MethodInfo).Invoke(Target, Arguments)
    End Function

    ''' <summary>Runs a screen's event handler as the click or change it handles would.</summary>
    Public Sub Handle(Screen As Object, Name As String, Optional e As EventArgs = Nothing)
        RunMethod(Screen, Name, Nothing, If(e, EventArgs.Empty))
    End Sub

    ''' <summary>Raises a control's Click through its Handles clauses, whatever tab page it is on.</summary>
    Public Sub RaiseClick(Source As Control)
        RunMethod(Source, "OnClick", EventArgs.Empty)
    End Sub

    ''' <summary>One tick of the screen's Timer1, running every Tick handler as the message loop would.</summary>
    Public Sub Tick(Screen As Object)
        RunMethod(Part(Screen, "Timer1"), "OnTick", EventArgs.Empty)
    End Sub

End Module
