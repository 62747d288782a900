Imports Xunit

Public Class MyMsgTests

    <Fact>
    Public Sub EnumAliases_CarryTheWin32MessageBoxValues()
        Assert.Equal(MsgBoxStyle.Question, CType(MyMsg.FlagType.vbQuestion, MsgBoxStyle))
        Assert.Equal(MsgBoxStyle.Exclamation, CType(MyMsg.FlagType.MsgICONEXCLAMATION, MsgBoxStyle))
        Assert.Equal(MsgBoxStyle.YesNoCancel, CType(MyMsg.FlagType.vbYesNoXCancel, MsgBoxStyle))
        Assert.Equal(MsgBoxStyle.DefaultButton1, CType(MyMsg.DefaultButton.First, MsgBoxStyle))
        Assert.Equal(MsgBoxStyle.DefaultButton2, CType(MyMsg.DefaultButton.mlbtnNo, MsgBoxStyle))
        Assert.Equal(MsgBoxStyle.DefaultButton3, CType(MyMsg.DefaultButton.vbButton3, MsgBoxStyle))
    End Sub

End Class
