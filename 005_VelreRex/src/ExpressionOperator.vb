''' <summary>
''' Classifies expression tokens as comparison, arithmetic, grouping or separator operators, an
''' end-of-stream marker, or ATOM. The brackets on SUB, MOD and END escape VB keywords.
''' </summary>
Friend Enum ExpressionOperator
    GT      ' >
    LT      ' <
    GE      ' >=
    LE      ' <=
    EQ      ' ==
    NE      ' !=
    ADD     ' +
    [SUB]   ' -
    MUL     ' *
    DIV     ' /
    DIVINT  ' \
    [MOD]   ' %
    POWER   ' ^
    OPEN    ' (
    CLOSE   ' )
    [END]   ' end of token stream

    COMMA   ' ,
    PERIOD  '.

    ATOM
End Enum
