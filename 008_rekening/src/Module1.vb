' Builds one account of each kind, appends each account's fields to a single text and then
' deposits into the base account. The whole text is shown in one message box. Sections are
' appended in call order, so the balance after the deposit comes last.
Imports System.Windows.Forms

Module Module1

    Sub Main()
        Dim rekening001 As New rekening(1, 500, #12/9/2003#)
        '------------------------------------------------------------------------------------------
        'rekening
        Dim output As String
        output = "rekening: " & vbCrLf & "-----------------" & vbCrLf _
        & "nummer: " & rekening001.nummerProp & vbCrLf _
        & "saldo: " & rekening001.saldoProp _
        & vbCrLf & "creatiedatum: " & rekening001.creatieProp
        '-------------------------------------------------------------------------------------------
        'zichtrekening met zichtrekening001
        output &= vbCrLf & vbCrLf & "zichtrekening:" & vbCrLf & "-----------------" & vbCrLf
        ' Only the credit limit is passed, so number and balance print as 0 and the creation date
        ' as today.
        Dim zichtrekening001 As New zichtrekening(200)

        output &= "nummer: " & zichtrekening001.nummerProp & vbCrLf _
        & "saldo: " & zichtrekening001.saldoProp _
        & vbCrLf & "creatiedatum: " & zichtrekening001.creatieProp _
        & vbCrLf & "Maximum krediet: " & zichtrekening001.maxkredietProp

        '----------------------------------------------------------------------------------------------------
        'spaarrekening met spaarrekening001
        output &= vbCrLf & vbCrLf & "spaarrekening:" & vbCrLf & "-----------------" & vbCrLf

        ' The interest of 6 is the only value set; the other fields print the base defaults.
        Dim spaarrekening001 As New Spaarrekening(6)

        output = output & "nummer: " & spaarrekening001.nummerProp & vbCrLf _
                       & "saldo: " & spaarrekening001.saldoProp _
                       & vbCrLf & "creatiedatum: " & spaarrekening001.creatieProp _
                       & vbCrLf & "intrest: " & spaarrekening001.intrestProp
        ' Runs after every section is written, so the first section still shows 500 while the
        ' closing line shows 500 + 500 = 1000.
        rekening001.storten(500)

        output &= vbCrLf & vbCrLf & "na het sorten: " & vbCrLf & "-----------------" & vbCrLf & "saldo: " & rekening001.saldoProp

        MessageBox.Show(output, "rekening")
    End Sub

End Module
