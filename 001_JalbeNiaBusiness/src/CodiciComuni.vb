' Reallocates the shared ElencoComuni array of DF_CodiceFiscale_Funzioni with a fixed size, then
' runs seventy routines, Codici_0 through Codici_69, one after another in ascending order.
Imports JalbeNia.Business.DF_MiniOffice.CodiceFiscale

Partial Friend Module CodiciComuni


    Friend Sub SetCodiciComuni()

        ' ReDim without Preserve discards any earlier contents, so each call starts from a new
        ' array; upper bound 14037 gives 14038 slots, indices 0 to 14037.
        ReDim DF_CodiceFiscale_Funzioni.ElencoComuni(14037)


        ' The calls come after the ReDim, so each one sees the freshly sized array; they run in
        ' fixed order from 0 to 69.
        Codici_0()
        Codici_1()
        Codici_2()
        Codici_3()
        Codici_4()
        Codici_5()
        Codici_6()
        Codici_7()
        Codici_8()
        Codici_9()
        Codici_10()
        Codici_11()
        Codici_12()
        Codici_13()
        Codici_14()
        Codici_15()
        Codici_16()
        Codici_17()
        Codici_18()
        Codici_19()
        Codici_20()
        Codici_21()
        Codici_22()
        Codici_23()
        Codici_24()
        Codici_25()
        Codici_26()
        Codici_27()
        Codici_28()
        Codici_29()
        Codici_30()
        Codici_31()
        Codici_32()
        Codici_33()
        Codici_34()
        Codici_35()
        Codici_36()
        Codici_37()
        Codici_38()
        Codici_39()
        Codici_40()
        Codici_41()
        Codici_42()
        Codici_43()
        Codici_44()
        Codici_45()
        Codici_46()
        Codici_47()
        Codici_48()
        Codici_49()
        Codici_50()
        Codici_51()
        Codici_52()
        Codici_53()
        Codici_54()
        Codici_55()
        Codici_56()
        Codici_57()
        Codici_58()
        Codici_59()
        Codici_60()
        Codici_61()
        Codici_62()
        Codici_63()
        Codici_64()
        Codici_65()
        Codici_66()
        Codici_67()
        Codici_68()
        Codici_69()

    End Sub

End Module
