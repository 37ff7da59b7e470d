'Costanti delle finestre ELST_T: codici del tipo di sezione e nomi delle sezioni disegnate
Module cpCostanti

    'tipo di sezione scelto con le opzioni di fraTipoDiSezione (i valori che OnTypeChanged scrive)
    Public Const SEZIONE_RETTANGOLARE As String = "Comune"
    Public Const SEZIONE_T_SEMPLICE As String = "SoloTensioni"
    Public Const SEZIONE_TRAPEZIA_IN_BASSO As String = "SoloDeformazioni"
    Public Const SEZIONE_GENERICA_PREDEFINITA As String = "Generica"

    'sezioni disegnate sulla lavagna, una per tipo
    Public Const NOME_T1 As String = SEZIONE_RETTANGOLARE
    Public Const NOME_T1_1 As String = SEZIONE_T_SEMPLICE
    Public Const NOME_T10_1 As String = SEZIONE_TRAPEZIA_IN_BASSO
    Public Const NOME_T1_2 As String = SEZIONE_GENERICA_PREDEFINITA

    Public Const NOME_VARIABILE_K As String = "K"

End Module
