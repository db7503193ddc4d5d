' Program-wide constants and shared fields, held in a module so any code reads them without an
' instance. Holds a registry path, a help file name, numeric limits (some also in String form),
' and a fixed table of strings. The Public fields below are the only values here that can change
' at run time.
Option Strict On
Option Explicit On

Module Module1

    Public Const gMeName As String = "そのままcsv3"
    ''' <summary>
    ''' These four Public fields have no initializer, so they are Nothing until some code assigns
    ''' them, and every reader sees the last value written.
    ''' </summary>
    Public gActiveGo As String
    Public gActiveGoOver As String
    Public gShiyouFlg As String
    Public gTargetFile As String

    'レジストリのパス
    Public Const gRegPath As String = "Software\CsvFileEditer\Common"

    Public Const gShiyouKikan As Integer = 30       '試用日数
    Public Const gMuseigen As Integer = 95          '無制限
    ''' <summary>
    ''' Holds the same value as gMuseigen in String form, so the two must be changed together.
    ''' </summary>
    Public Const gMuseigenC As String = "95"         '無制限
    Public Const gNoComputerNameNumC As String = "92" 'コンピューター名チェックをしない
    Public Const gNoActive As Integer = 500         '起動不可とする残り日数
    Public Const gRyokin1 As Integer = 880
    Public Const gRyokin9 As Integer = 5500

    Public Const gHelpFile As String = "そのままCSV3Help.chm" 'ヘルプファイル
    ''' <summary>
    ''' Array.AsReadOnly blocks element assignment through the collection, and ReadOnly stops
    ''' reassignment of the field. The table has 100 entries, at indexes 0 to 99.
    ''' </summary>
    Public ReadOnly mActiveTbl As Collections.ObjectModel.ReadOnlyCollection(Of String) =
        Array.AsReadOnly(New String() {
            "sH9sJ7eks", "gHi2o5sB", "Js0rkd7d", "Ao2j9Kse", "k7Gw29sk",
            "nz0askE4", "p0Hq6D1k", "dj9A1ikm", "Hks8yg1s", "Ni2qsk1h",
            "M9wj7a4w", "hJ1iHaM0", "fL2ka9cj", "cx0u2k3s", "kPs8w4ab",
            "iw9em4jn", "a8kwyq6D", "p8H2gsue", "sj92G5Qs", "c6Vs7q6d",
            "k0Z7skd6", "yd9uKr4t", "M0wiz7k2", "jm7Z5hvg", "U8sod6Mk",
            "hU7g2kaj", "M9a6dj3d", "y2Ha5s3w", "i8L1hs7j", "puJa5f1j",
            "h9Y2gs8r", "c7Ga6e9d", "n1h2di9a", "jw3hU7rs", "h7eKs9j1",
            "qhs7R3kd", "y6T0u8sw", "Pjs8a3s1", "ah9sk3M2", "x8cEe0as",
            "m1hKs9b3", "bH8k2qL5", "n5eF7d9a", "jSh7k2s3", "e3R4s5ds",
            "g7A9s5rf", "bu6Js7gz", "udn7B5sw", "w8Ja4adb", "c4W2sup2",
            "z2j8skD4", "hG8s1js4", "ajdT5w7a", "mU1j8s3s", "hJ1gs0k3",
            "joT6q4c1", "kJ9q2L5s", "mf4Ef9ta", "ps8H6ua2", "hs83U9q6",
            "hJ7y5dka", "ak6h2Fsa", "Ks53djk9", "w9js4A1d", "jN3gS9a2",
            "S2e4J7Es", "b7G2f0iU", "t9Uj2hAj", "Tjs8m2h2", "nHsd8wk3",
            "hsZ2mdg6", "aN8sh2a5", "ghUw2yw9", "hY6w2j4f", "hj9s3gd8",
            "u7Rksc8b", "vhs9w2Sd", "yg5Bj4eR", "iv4g8Js3", "gaTw5Qm2",
            "jUw9aq1s", "x9Uwh7c5", "mH8aGs7k", "nHs7wkd2", "gt8J2s6c",
            "ks8jIw7q", "by7Zs6w2", "ygS7uw6s", "sh7sg4J1", "pa84ahU7",
            "f7Taj2y5", "Jsh8s5Dk", "g5Ts9qe5", "g7Uq2fC8", "nK6y5Taj",
            "F6aR8fe2", "tjo2j4H2", "kT5wg2s8", "x9w5F1tY", "hs8e4ndz"})

End Module
