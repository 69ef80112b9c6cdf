''' <summary>
''' Declaration order gives the implicit values 0 to 6, from COMPARE lowest to IDENTIFIER highest,
''' so reordering members changes those values.
''' </summary>
Friend Enum ParsePrecedence
    COMPARE     ' (==, !=, <, <=, >, >=)
    ADDSUB      ' (+, -)
    MULDIV      ' (*, /, div, mod)
    POWER       ' (^)
    GROUP       ' (), -1, 직교1
    LITERAL     ' "...", 123.456
    IDENTIFIER  ' 변수
End Enum
