Imports System.ComponentModel

Namespace Enums

    ''' <summary>
    ''' The IRS forms. Each Description is the text of the form's menu item, which the host matches
    ''' to open the form's list. Value 0 is no form. The F* names are the form choices of the
    ''' instructions dialog.
    ''' </summary>
    Public Enum IrsFormType
        ''' <summary>
        ''' As the first value, 0 is also what an unset IrsFormType field holds, so such a field
        ''' reads as None and its menu text is empty.
        ''' </summary>
        <Description("")>
        None = 0
        <Description("1094-B")>
        Form1094B = 1
        <Description("1094-C")>
        Form1094C = 2
        <Description("1095-A")>
        Form1095A = 3
        ''' <summary>
        ''' The MultiState variants are separate members with their own menu text, so each has its
        ''' own menu item.
        ''' </summary>
        <Description("1095-A MultiState")>
        Form1095AMultiState = 4
        <Description("1095-B")>
        Form1095B = 5
        <Description("1095-C")>
        Form1095C = 6
        <Description("1095-C MultiState")>
        Form1095CMultiState = 7
        ''' <summary>
        ''' The description here is "480.5CF", while the member name drops the dot. The host matches
        ''' this text, not the name, so it must stay exact.
        ''' </summary>
        <Description("480.5CF")>
        Form4805CF = 8
        <Description("1096")>
        Form1096 = 9
        <Description("1098")>
        Form1098 = 10
        <Description("1098-E")>
        Form1098E = 11
        <Description("1098-T")>
        Form1098T = 12
        <Description("1099-A")>
        Form1099A = 13
        <Description("1099-B")>
        Form1099B = 14
        <Description("1099-C")>
        Form1099C = 15
        <Description("1099-CAP")>
        Form1099CAP = 16
        <Description("1099-DIV")>
        Form1099Div = 17
        <Description("1099-G")>
        Form1099G = 18
        <Description("1099-INT")>
        Form1099Int = 19
        <Description("1099-K")>
        Form1099K = 20
        <Description("1099-LTC")>
        Form1099LTC = 21
        <Description("1099-MISC")>
        Form1099Misc = 22
        <Description("1099-MISC MultiState")>
        Form1099MiscMultiState = 23
        <Description("1099-R")>
        Form1099R = 24
        <Description("1099-S")>
        Form1099S = 25
        <Description("3922")>
        Form3922 = 26
        <Description("5498")>
        Form5498 = 27
        <Description("5498-ESA")>
        Form5498ESA = 28
        <Description("5498-SA")>
        Form5498SAVEMSA = 29
        <Description("W-2")>
        FormW2 = 30
        <Description("W-2C")>
        FormW2C = 31
        <Description("W-2G")>
        FormW2G = 32
        <Description("W-3")>
        FormW3 = 33
        ''' <summary>
        ''' Values 1 through 34 run with no gaps. The dialog choices below start at 101, so the two
        ''' blocks cannot collide while the first stays under 101.
        ''' </summary>
        <Description("ALE 1095-B")>
        ALE1095BForm = 34

        ''' <summary>
        ''' In this block the description repeats the member name (F1099MISC). In the first block
        ''' the description is the printed form number instead, for example 1099-MISC for
        ''' Form1099Misc.
        ''' </summary>
        <Description("F1099MISC")>
        F1099MISC = 101
        <Description("F1099W2")>
        F1099W2 = 102
        <Description("F1098")>
        F1098 = 103
        <Description("F1098e")>
        F1098e = 104
        <Description("F1099INT")>
        F1099INT = 105
        <Description("F1099ACA")>
        F1099ACA = 106
        <Description("F1099B")>
        F1099B = 107
        <Description("F1099DIV")>
        F1099DIV = 108
        <Description("F1099S")>
        F1099S = 109
        ''' <summary>
        ''' Both the name and the text keep the underscore, so "F1099_R" and "F1099R" are different
        ''' strings.
        ''' </summary>
        <Description("F1099_R")>
        F1099_R = 110
        <Description("F1099W2CW3C")>
        F1099W2CW3C = 111
        <Description("F1096")>
        F1096 = 112
    End Enum

End Namespace
