' Computes area, second moments, section moduli, first moments, radii of gyration, warping and
' torsion constants and core distances for several steel cross-section shapes, and supplies
' helpers that build a rich-text report. Each section routine reads its dimensions as text from
' column 2 of items 24–33 of frmSechenie.ListView1, works in Single arithmetic and writes its
' results back to items 0–23 of the same column through OKRUGLENIE. The list view is therefore
' both input and output, and the routines keep no state of their own between runs. Two selector
' routines choose the parallel- or sloped-flange variant from the exact text in item 33. The
' report helpers all append at the end of frmReport.RtfRep and use the font family "times".
Imports System.Math
Module Module1

#Region "Объявление констант и переменных"
    Public NomerRascheta As Byte
    Public ibln As Boolean
    Public iTick As Integer = 1
    ''' <summary>
    ''' Single-precision π. Visual Basic names are case-insensitive and a module's own members take
    ''' precedence over imported ones, so every Pi in this module binds to this constant rather than
    ''' to Math.PI, and all formulas carry Single rounding of π.
    ''' </summary>
    Public Const Pi As Single = 3.1415927
    ''' <summary>
    ''' RTF fragment that opens an \rtf1 group with a font table declaring charset 204 for font 0,
    ''' and leaves that group open for the text TXTNoParagraph appends after it.
    ''' </summary>
    Public Const Str_newCYR2 = "{\rtf1\ansi\ansicpg1251\deff0\deflang1049{\fonttbl{\f0\fnil\fcharset204{\*\fname Times New Roman;}Times New Roman CYR;}{\f1\fnil\fcharset0 Times New Roman;}{\f2\fnil\fcharset161{\*\fname Times New Roman;}Times New Roman Greek;}{\f3\fnil\fcharset0 Calibri;}} {\*\generator Msftedit 5.41.21.2512;}\viewkind4"

#Region "Объявление определенных в программе массивов "
    ''' <summary>
    ''' Nine rows of six Single values, stored as a jagged array: the row index comes first, then
    ''' the column from 0. In the first five rows the second and third values are equal; in the last
    ''' four they differ.
    ''' </summary>
    Public tmpArrayRELS As Single()() = {
        New Single() {1040.18, 12, 12, 5.77, 201, 58.72},
        New Single() {1504.57, 13, 13, 6.42, 370, 76.19},
        New Single() {2768.43, 15, 15, 7.55, 700, 105.85},
        New Single() {4754.83, 17, 17, 8.65, 1370, 144.54},
        New Single() {5486.19, 17, 17, 8.7, 2770, 180.51},
        New Single() {2011, 13.2, 15.2, 7.05, 201, 65.99},
        New Single() {3540, 15, 18, 8.13, 288, 82.65},
        New Single() {3495, 15, 18.1, 8.06, 285, 82.38},
        New Single() {4491, 15, 19.2, 8.82, 401, 95.04}}

    ''' <summary>
    ''' Rows of nine Single values; here and in every nine-value table below, the second and third
    ''' values of a row are equal, as are the fourth and fifth. In this table the seventh and ninth
    ''' are 0 in each row, and the first column is not in ascending order (69.3 precedes 69.1), so a
    ''' search on it cannot stop at the first larger value.
    ''' </summary>
    Public tmpArrayB_STO As Single()() = {
        New Single() {10, 5.5, 5.5, 0.57, 0.57, 0.41, 0, 0.7, 0},
        New Single() {11.76, 6.4, 6.4, 0.51, 0.51, 0.38, 0, 0.7, 0},
        New Single() {12, 6.4, 6.4, 0.63, 0.63, 0.44, 0, 0.7, 0},
        New Single() {13.74, 7.3, 7.3, 0.56, 0.56, 0.38, 0, 0.7, 0},
        New Single() {14, 7.3, 7.3, 0.69, 0.69, 0.47, 0, 0.7, 0},
        New Single() {15.7, 8.2, 8.2, 0.59, 0.59, 0.4, 0, 0.9, 0},
        New Single() {16, 8.2, 8.2, 0.74, 0.74, 0.5, 0, 0.9, 0},
        New Single() {17.7, 9.1, 9.1, 0.65, 0.65, 0.43, 0, 0.9, 0},
        New Single() {18, 9.1, 9.1, 0.8, 0.8, 0.53, 0, 0.9, 0},
        New Single() {20, 10, 10, 0.8, 0.8, 0.55, 0, 1.1, 0},
        New Single() {24.8, 12.4, 12.4, 0.8, 0.8, 0.5, 0, 1.2, 0},
        New Single() {25, 12.5, 12.5, 0.9, 0.9, 0.6, 0, 1.2, 0},
        New Single() {29.8, 14.9, 14.9, 0.8, 0.8, 0.55, 0, 1.3, 0},
        New Single() {30, 15, 15, 0.9, 0.9, 0.65, 0, 1.3, 0},
        New Single() {34.6, 17.4, 17.4, 0.9, 0.9, 0.6, 0, 1.4, 0},
        New Single() {35, 17.5, 17.5, 1.1, 1.1, 0.7, 0, 1.4, 0},
        New Single() {39.6, 19.9, 19.9, 1.1, 1.1, 0.7, 0, 1.6, 0},
        New Single() {40, 20, 20, 1.3, 1.3, 0.8, 0, 1.6, 0},
        New Single() {44.6, 19.9, 19.9, 1.2, 1.2, 0.8, 0, 1.8, 0},
        New Single() {45, 20, 20, 1.4, 1.4, 0.9, 0, 1.8, 0},
        New Single() {49.2, 19.9, 19.9, 1.2, 1.2, 0.88, 0, 2, 0},
        New Single() {49.6, 19.9, 19.9, 1.4, 1.4, 0.9, 0, 2, 0},
        New Single() {50, 20, 20, 1.6, 1.6, 1, 0, 2, 0},
        New Single() {54.3, 22, 22, 1.35, 1.35, 0.95, 0, 2.4, 0},
        New Single() {54.7, 22, 22, 1.55, 1.55, 1, 0, 2.4, 0},
        New Single() {59.6, 19.9, 19.9, 1.5, 1.5, 1, 0, 2.2, 0},
        New Single() {60, 20, 20, 1.7, 1.7, 1.1, 0, 2.2, 0},
        New Single() {69.3, 23, 23, 1.52, 1.52, 1.18, 0, 2.4, 0},
        New Single() {69.1, 26, 26, 1.55, 1.55, 1.2, 0, 2.4, 0},
        New Single() {69.7, 26, 26, 1.85, 1.85, 1.25, 0, 2.4, 0}}

    ''' <summary>
    ''' 37 rows. After 101.3 the first column restarts at 10, and the rows from 10 to 18 and the
    ''' last two rows repeat those of tmpArrayB_STO exactly. The seventh and ninth values are 0
    ''' throughout.
    ''' </summary>
    Public tmpArrayB_26020 As Single()() = {
        New Single() {23, 11, 11, 0.9, 0.9, 0.56, 0, 1.2, 0},
        New Single() {25.8, 12, 12, 0.85, 0.85, 0.58, 0, 1.2, 0},
        New Single() {26.1, 12, 12, 1, 1, 0.6, 0, 1.2, 0},
        New Single() {79.1, 28, 28, 1.7, 1.7, 1.35, 0, 2.6, 0},
        New Single() {79.8, 23, 23, 2.05, 2.05, 1.4, 0, 2.6, 0},
        New Single() {89.3, 30, 30, 1.85, 1.85, 1.5, 0, 3, 0},
        New Single() {90, 30, 30, 2.2, 2.2, 1.55, 0, 3, 0},
        New Single() {99, 32, 32, 2.1, 2.1, 1.6, 0, 3, 0},
        New Single() {99.8, 32, 32, 2.5, 2.5, 1.7, 0, 3, 0},
        New Single() {100.6, 32, 32, 2.9, 2.9, 1.8, 0, 3, 0},
        New Single() {101.3, 32, 32, 3.25, 3.25, 1.95, 0, 3, 0},
        New Single() {10, 5.5, 5.5, 0.57, 0.57, 0.41, 0, 0.7, 0},
        New Single() {11.76, 6.4, 6.4, 0.51, 0.51, 0.38, 0, 0.7, 0},
        New Single() {12, 6.4, 6.4, 0.63, 0.63, 0.44, 0, 0.7, 0},
        New Single() {13.74, 7.3, 7.3, 0.56, 0.56, 0.38, 0, 0.7, 0},
        New Single() {14, 7.3, 7.3, 0.69, 0.69, 0.47, 0, 0.7, 0},
        New Single() {15.7, 8.2, 8.2, 0.59, 0.59, 0.4, 0, 0.9, 0},
        New Single() {16, 8.2, 8.2, 0.74, 0.74, 0.5, 0, 0.9, 0},
        New Single() {17.7, 9.1, 9.1, 0.65, 0.65, 0.43, 0, 0.9, 0},
        New Single() {18, 9.1, 9.1, 0.8, 0.8, 0.53, 0, 0.9, 0},
        New Single() {20, 10, 10, 0.85, 0.85, 0.56, 0, 1.2, 0},
        New Single() {29.5, 14, 14, 0.85, 0.85, 0.58, 0, 1.5, 0},
        New Single() {29.9, 14, 14, 1, 1, 0.6, 0, 1.5, 0},
        New Single() {34.6, 15.5, 15.5, 0.85, 0.85, 0.62, 0, 1.8, 0},
        New Single() {34.9, 15.5, 15.5, 1, 1, 0.65, 0, 1.8, 0},
        New Single() {39.2, 16.5, 16.5, 0.95, 0.95, 0.7, 0, 2.1, 0},
        New Single() {39.6, 16.5, 16.5, 1.15, 1.15, 0.75, 0, 2.1, 0},
        New Single() {44.3, 18, 18, 1.1, 1.1, 0.78, 0, 2.1, 0},
        New Single() {44.7, 18, 18, 1.3, 1.3, 0.84, 0, 2.1, 0},
        New Single() {49.2, 20, 20, 1.2, 1.2, 0.88, 0, 2.1, 0},
        New Single() {49.6, 20, 20, 1.4, 1.4, 0.92, 0, 2.1, 0},
        New Single() {54.3, 22, 22, 1.35, 1.35, 0.95, 0, 2.4, 0},
        New Single() {54.7, 22, 22, 1.55, 1.55, 1, 0, 2.4, 0},
        New Single() {59.3, 23, 23, 1.55, 1.55, 1.05, 0, 2.4, 0},
        New Single() {59.7, 23, 23, 1.75, 1.75, 1.1, 0, 2.4, 0},
        New Single() {69.1, 26, 26, 1.55, 1.55, 1.2, 0, 2.4, 0},
        New Single() {69.7, 26, 26, 1.85, 1.85, 1.25, 0, 2.4, 0}}

    ''' <summary>
    ''' 16 rows with the first column non-decreasing; 30 occurs twice with different second values,
    ''' so that value alone does not identify a row.
    ''' </summary>
    Public tmpArrayK_STO As Single()() = {
        New Single() {19.6, 19.9, 19.9, 1, 1, 0.65, 0, 1.3, 0},
        New Single() {20, 20, 20, 1.2, 1.2, 0.8, 0, 1.3, 0},
        New Single() {24.6, 24.9, 24.9, 1.2, 1.2, 0.8, 0, 1.6, 0},
        New Single() {25, 25, 25, 1.4, 1.4, 0.9, 0, 1.6, 0},
        New Single() {25.3, 25.1, 25.1, 1.55, 1.55, 1, 0, 1.6, 0},
        New Single() {29.8, 29.9, 29.9, 1.4, 1.4, 0.9, 0, 1.8, 0},
        New Single() {30, 30, 30, 1.5, 1.5, 1, 0, 1.8, 0},
        New Single() {30, 30.5, 30.5, 1.5, 1.5, 1.5, 0, 1.8, 0},
        New Single() {30.4, 30.1, 30.1, 1.7, 1.7, 1.1, 0, 1.8, 0},
        New Single() {34.2, 34.8, 34.8, 1.5, 1.5, 1, 0, 2, 0},
        New Single() {35, 35, 35, 1.9, 1.9, 1.2, 0, 2, 0},
        New Single() {39.4, 39.8, 39.8, 1.8, 1.8, 1.1, 0, 2.2, 0},
        New Single() {40, 40, 40, 2.1, 2.1, 1.3, 0, 2.2, 0},
        New Single() {40.6, 40.3, 40.3, 2.4, 2.4, 1.6, 0, 2.2, 0},
        New Single() {41.4, 40.5, 40.5, 2.8, 2.8, 1.8, 0, 2.2, 0},
        New Single() {42.9, 40, 40, 3.55, 3.55, 2.3, 0, 2.2, 0}}

    ''' <summary>
    ''' 18 rows; the first column drops from 26.2 to 19.5 after the fifth row, so it is not sorted.
    ''' </summary>
    Public tmpArrayK_26020 As Single()() = {
        New Single() {22.7, 24, 24, 1.05, 1.05, 0.7, 0, 1.4, 0},
        New Single() {23, 24, 24, 1.2, 1.2, 0.8, 0, 1.4, 0},
        New Single() {25.5, 26, 26, 1.2, 1.2, 0.8, 0, 1.6, 0},
        New Single() {25.8, 26, 26, 1.35, 1.35, 0.9, 0, 1.6, 0},
        New Single() {26.2, 26, 26, 1.55, 1.55, 1, 0, 1.6, 0},
        New Single() {19.5, 20, 20, 1, 1, 0.65, 0, 1.3, 0},
        New Single() {19.8, 20, 20, 1.15, 1.15, 0.7, 0, 1.3, 0},
        New Single() {29.6, 30, 30, 1.35, 1.35, 0.9, 0, 1.8, 0},
        New Single() {30, 30, 30, 1.55, 1.55, 1, 0, 1.8, 0},
        New Single() {30.4, 30, 30, 1.75, 1.75, 1.15, 0, 1.8, 0},
        New Single() {34.3, 35, 35, 1.5, 1.5, 1, 0, 2, 0},
        New Single() {34.8, 35, 35, 1.75, 1.75, 1.1, 0, 2, 0},
        New Single() {35.3, 35, 35, 2, 2, 1.3, 0, 2, 0},
        New Single() {39.3, 40, 40, 1.65, 1.65, 1.1, 0, 2.2, 0},
        New Single() {40, 40, 40, 2, 2, 1.3, 0, 2.2, 0},
        New Single() {40.9, 40, 40, 2.45, 2.45, 1.6, 0, 2.2, 0},
        New Single() {41.9, 40, 40, 2.95, 2.95, 1.9, 0, 2.2, 0},
        New Single() {43.1, 40, 40, 3.55, 3.55, 2.3, 0, 2.2, 0}}

    ''' <summary>
    ''' 30 rows with the first column strictly ascending from 19.4 to 101.3; the last four rows are
    ''' identical to the last four of tmpArrayB_26020.
    ''' </summary>
    Public tmpArraySH_STO As Single()() = {
        New Single() {19.4, 15, 15, 0.9, 0.9, 0.6, 0, 1.3, 0},
        New Single() {24.4, 17.5, 17.5, 1.1, 1.1, 0.7, 0, 1.6, 0},
        New Single() {29.4, 20, 20, 1.2, 1.2, 0.8, 0, 1.8, 0},
        New Single() {30, 20.1, 20.1, 1.5, 1.5, 0.9, 0, 1.8, 0},
        New Single() {33.4, 24.9, 24.9, 1.1, 1.1, 0.8, 0, 2, 0},
        New Single() {34, 25, 25, 1.4, 1.4, 0.9, 0, 2, 0},
        New Single() {38.3, 29.9, 29.9, 1.25, 1.25, 0.95, 0, 2.2, 0},
        New Single() {39, 30, 30, 1.6, 1.6, 1, 0, 2.2, 0},
        New Single() {44, 30, 30, 1.8, 1.8, 1.1, 0, 2.4, 0},
        New Single() {48.2, 30, 30, 1.5, 1.5, 1.1, 0, 2.6, 0},
        New Single() {48.7, 30, 30, 1.75, 1.75, 1.45, 0, 2.6, 0},
        New Single() {49.3, 30, 30, 2.05, 2.05, 1.55, 0, 2.6, 0},
        New Single() {49.9, 30, 30, 2.35, 2.35, 1.65, 0, 2.6, 0},
        New Single() {58.2, 30, 30, 1.7, 1.7, 1.2, 0, 2.8, 0},
        New Single() {58.9, 30, 30, 2.05, 2.05, 1.6, 0, 2.8, 0},
        New Single() {59.7, 30, 30, 2.45, 2.45, 1.8, 0, 2.8, 0},
        New Single() {60.5, 30, 30, 2.85, 2.85, 2, 0, 2.8, 0},
        New Single() {69.2, 30, 30, 2, 2, 1.3, 0, 2.8, 0},
        New Single() {69.8, 30, 30, 2.3, 2.3, 1.5, 0, 2.8, 0},
        New Single() {70.7, 30, 30, 2.75, 2.75, 1.8, 0, 2.8, 0},
        New Single() {71.5, 30, 30, 3.15, 3.15, 2.05, 0, 2.8, 0},
        New Single() {72.5, 30, 30, 3.65, 3.65, 2.3, 0, 2.8, 0},
        New Single() {78.2, 30, 30, 1.7, 1.7, 1.35, 0, 2.8, 0},
        New Single() {79.2, 30, 30, 2.2, 2.2, 1.4, 0, 2.8, 0},
        New Single() {88.1, 29.9, 29.9, 1.85, 1.85, 1.5, 0, 2.8, 0},
        New Single() {89, 29.9, 29.9, 2.3, 2.3, 1.5, 0, 2.8, 0},
        New Single() {99, 32, 32, 2.1, 2.1, 1.6, 0, 3, 0},
        New Single() {99.8, 32, 32, 2.5, 2.5, 1.7, 0, 3, 0},
        New Single() {100.6, 32, 32, 2.9, 2.9, 1.8, 0, 3, 0},
        New Single() {101.3, 32, 32, 3.25, 3.25, 1.95, 0, 3, 0}}

    ''' <summary>
    ''' 26 rows; the fourth row (19.3) breaks the ascending order of the first column.
    ''' </summary>
    Public tmpArraySH_26020 As Single()() = {
        New Single() {22.6, 15.5, 15.5, 1, 1, 0.65, 0, 1.4, 0},
        New Single() {25.1, 18, 18, 1, 1, 0.7, 0, 1.6, 0},
        New Single() {25.5, 18, 18, 1.2, 1.2, 0.75, 0, 1.6, 0},
        New Single() {19.3, 15, 15, 0.9, 0.9, 0.6, 0, 1.3, 0},
        New Single() {29.1, 20, 20, 1.1, 1.1, 0.8, 0, 1.8, 0},
        New Single() {29.5, 20, 20, 1.3, 1.3, 0.85, 0, 1.8, 0},
        New Single() {29.9, 20, 20, 1.5, 1.5, 0.9, 0, 1.8, 0},
        New Single() {33.8, 25, 25, 1.25, 1.25, 0.95, 0, 2, 0},
        New Single() {34.1, 25, 25, 1.4, 1.4, 1, 0, 2, 0},
        New Single() {34.5, 25, 25, 1.6, 1.6, 1.05, 0, 2, 0},
        New Single() {38.8, 30, 30, 1.4, 1.4, 0.95, 0, 2.2, 0},
        New Single() {39.2, 30, 30, 1.6, 1.6, 1.15, 0, 2.2, 0},
        New Single() {39.6, 30, 30, 1.8, 1.8, 1.25, 0, 2.2, 0},
        New Single() {48.4, 30, 30, 1.5, 1.5, 1.1, 0, 2.6, 0},
        New Single() {48.9, 30, 30, 1.75, 1.75, 1.45, 0, 2.6, 0},
        New Single() {49.5, 30, 30, 2.05, 2.05, 1.55, 0, 2.6, 0},
        New Single() {50.1, 30, 30, 2.35, 2.35, 1.65, 0, 2.6, 0},
        New Single() {58, 32, 32, 1.7, 1.7, 1.2, 0, 2.8, 0},
        New Single() {58.7, 32, 32, 2.05, 2.05, 1.6, 0, 2.8, 0},
        New Single() {59.5, 32, 32, 2.45, 2.45, 1.8, 0, 2.8, 0},
        New Single() {60.3, 32, 32, 2.85, 2.85, 2, 0, 2.8, 0},
        New Single() {68.3, 32, 32, 1.9, 1.9, 1.35, 0, 3, 0},
        New Single() {69.1, 32, 32, 2.3, 2.3, 1.5, 0, 3, 0},
        New Single() {70, 32, 32, 2.75, 2.75, 1.8, 0, 3, 0},
        New Single() {70.8, 32, 32, 3.15, 3.15, 2.05, 0, 3, 0},
        New Single() {71.8, 32, 32, 3.65, 3.65, 2.3, 0, 3, 0}}

    ''' <summary>
    ''' Ten rows; 45 appears twice in the first column, and the last three rows start below 45
    ''' again.
    ''' </summary>
    Public tmpArrayDB_DSH_26020 As Single()() = {
        New Single() {23.9, 11.5, 11.5, 0.93, 0.93, 0.55, 0, 1.5, 0},
        New Single() {26.9, 12.5, 12.5, 0.95, 0.95, 0.6, 0, 1.5, 0},
        New Single() {34.9, 12.7, 12.7, 0.85, 0.85, 0.58, 0, 1.5, 0},
        New Single() {36, 14.5, 14.5, 1.23, 1.23, 0.72, 0, 1.8, 0},
        New Single() {39.9, 13.9, 13.9, 0.9, 0.9, 0.62, 0, 1.5, 0},
        New Single() {45, 15.2, 15.2, 1.1, 1.1, 0.74, 0, 1.5, 0},
        New Single() {45, 18, 18, 1.33, 1.33, 0.76, 0, 1.8, 0},
        New Single() {30.06, 20.19, 20.19, 1.6, 1.6, 0.94, 0, 1.8, 0},
        New Single() {39.76, 30.2, 30.2, 1.87, 1.87, 1.15, 0, 2.2, 0},
        New Single() {49.62, 30.38, 30.38, 2.1, 2.1, 1.42, 0, 2.6, 0}}

    ''' <summary>
    ''' 17 rows with the first column ascending from 10 to 60. Unlike the tables above, the seventh
    ''' value is non-zero, and the ninth is 0.09 in every row.
    ''' </summary>
    Public tmpArrayUklon_8239 As Single()() = {
        New Single() {10, 5.5, 5.5, 0.72, 0.72, 0.45, 0.25, 0.7, 0.09},
        New Single() {12, 6.4, 6.4, 0.73, 0.73, 0.48, 0.3, 0.75, 0.09},
        New Single() {14, 7.3, 7.3, 0.75, 0.75, 0.49, 0.3, 0.8, 0.09},
        New Single() {16, 8.1, 8.1, 0.78, 0.78, 0.5, 0.35, 0.85, 0.09},
        New Single() {18, 9, 9, 0.81, 0.81, 0.51, 0.35, 0.9, 0.09},
        New Single() {20, 10, 10, 0.84, 0.84, 0.52, 0.4, 0.95, 0.09},
        New Single() {22, 11, 11, 0.87, 0.87, 0.54, 0.4, 1, 0.09},
        New Single() {24, 11.5, 11.5, 0.95, 0.95, 0.56, 0.4, 1.05, 0.09},
        New Single() {27, 12.5, 12.5, 0.98, 0.98, 0.6, 0.45, 1.1, 0.09},
        New Single() {30, 13.5, 13.5, 1.02, 1.02, 0.65, 0.5, 1.2, 0.09},
        New Single() {33, 14, 14, 1.12, 1.12, 0.7, 0.5, 1.3, 0.09},
        New Single() {36, 14.5, 14.5, 1.23, 1.23, 0.75, 0.6, 1.4, 0.09},
        New Single() {40, 15.5, 15.5, 1.3, 1.3, 0.83, 0.6, 1.5, 0.09},
        New Single() {45, 16, 16, 1.42, 1.42, 0.9, 0.7, 1.6, 0.09},
        New Single() {50, 17, 17, 1.52, 1.52, 1, 0.7, 1.7, 0.09},
        New Single() {55, 18, 18, 1.65, 1.65, 1.1, 0.7, 1.8, 0.09},
        New Single() {60, 19, 19, 1.78, 1.78, 1.2, 0.8, 2, 0.09}}

    ''' <summary>
    ''' 12 rows in two runs. The first seven have ninth value 0.16 and the last five 0.12, and the
    ''' first column restarts at 18 where the second run begins; 20 and 27 each appear twice in the
    ''' first run.
    ''' </summary>
    Public tmpArraySpec_19425 As Single()() = {
        New Single() {14, 8, 8, 0.91, 0.91, 0.55, 0.38, 0.75, 0.16},
        New Single() {20, 10, 10, 1.14, 1.14, 0.7, 0.45, 0.9, 0.16},
        New Single() {20, 10.2, 10.2, 1.14, 1.14, 0.9, 0.45, 0.9, 0.16},
        New Single() {22, 11, 11, 1.23, 1.23, 0.75, 0.48, 0.95, 0.16},
        New Single() {27, 12.2, 12.2, 1.37, 1.37, 0.85, 0.53, 1.05, 0.16},
        New Single() {27, 12.4, 12.4, 1.37, 1.37, 1.05, 0.53, 1.05, 0.16},
        New Single() {35, 14, 14, 1.58, 1.58, 1.1, 0.6, 1.2, 0.16},
        New Single() {18, 9, 9, 1.2, 1.2, 0.7, 0.35, 0.9, 0.12},
        New Single() {24, 11, 11, 1.4, 1.4, 0.82, 0.4, 1.05, 0.12},
        New Single() {30, 13, 13, 1.5, 1.5, 0.9, 0.6, 1.2, 0.12},
        New Single() {36, 13, 13, 1.6, 1.6, 0.95, 0.6, 1.4, 0.12},
        New Single() {45, 15, 15, 1.8, 1.8, 1.05, 0.7, 1.6, 0.12}}

    ''' <summary>
    ''' 18 rows; 16 and 18 each occur twice in the first column with different second values, so the
    ''' first column alone does not identify a row. The ninth value is 0 throughout.
    ''' </summary>
    Public tmpArraySCHV_P As Single()() = {
        New Single() {5, 3.2, 3.2, 0.7, 0.7, 0.44, 0.35, 0.6, 0},
        New Single() {6.5, 3.6, 3.6, 0.72, 0.72, 0.44, 0.35, 0.6, 0},
        New Single() {8, 4, 4, 0.74, 0.74, 0.45, 0.35, 0.65, 0},
        New Single() {10, 4.6, 4.6, 0.76, 0.76, 0.45, 0.4, 0.7, 0},
        New Single() {12, 5.2, 5.2, 0.78, 0.78, 0.48, 0.45, 0.75, 0},
        New Single() {14, 5.8, 5.8, 0.81, 0.81, 0.49, 0.45, 0.8, 0},
        New Single() {16, 6.4, 6.4, 0.84, 0.84, 0.5, 0.5, 0.85, 0},
        New Single() {16, 6.8, 6.8, 0.9, 0.9, 0.5, 0.5, 0.85, 0},
        New Single() {18, 7, 7, 0.87, 0.87, 0.51, 0.5, 0.9, 0},
        New Single() {18, 7.4, 7.4, 0.93, 0.93, 0.51, 0.5, 0.9, 0},
        New Single() {20, 7.6, 7.6, 0.9, 0.9, 0.52, 0.55, 0.95, 0},
        New Single() {22, 8.2, 8.2, 0.95, 0.95, 0.54, 0.6, 1, 0},
        New Single() {24, 9, 9, 1, 1, 0.56, 0.6, 1.05, 0},
        New Single() {27, 9.5, 9.5, 1.05, 1.05, 0.6, 0.65, 1.1, 0},
        New Single() {30, 10, 10, 1.1, 1.1, 0.65, 0.7, 1.2, 0},
        New Single() {33, 10.5, 10.5, 1.17, 1.17, 0.7, 0.75, 1.3, 0},
        New Single() {36, 11, 11, 1.26, 1.26, 0.75, 0.85, 1.4, 0},
        New Single() {40, 11.5, 11.5, 1.35, 1.35, 0.8, 0.9, 1.5, 0}}

    ''' <summary>
    ''' Row for row, the first six and the eighth values match tmpArraySCHV_P. Each seventh value is
    ''' smaller than its counterpart there, and the ninth is 0.1 except 0.08 in the second row.
    ''' </summary>
    Public tmpArraySCHV_U As Single()() = {
        New Single() {5, 3.2, 3.2, 0.7, 0.7, 0.44, 0.25, 0.6, 0.1},
        New Single() {6.5, 3.6, 3.6, 0.72, 0.72, 0.44, 0.25, 0.6, 0.08},
        New Single() {8, 4, 4, 0.74, 0.74, 0.45, 0.25, 0.65, 0.1},
        New Single() {10, 4.6, 4.6, 0.76, 0.76, 0.45, 0.3, 0.7, 0.1},
        New Single() {12, 5.2, 5.2, 0.78, 0.78, 0.48, 0.3, 0.75, 0.1},
        New Single() {14, 5.8, 5.8, 0.81, 0.81, 0.49, 0.3, 0.8, 0.1},
        New Single() {16, 6.4, 6.4, 0.84, 0.84, 0.5, 0.35, 0.85, 0.1},
        New Single() {16, 6.8, 6.8, 0.9, 0.9, 0.5, 0.35, 0.85, 0.1},
        New Single() {18, 7, 7, 0.87, 0.87, 0.51, 0.35, 0.9, 0.1},
        New Single() {18, 7.4, 7.4, 0.93, 0.93, 0.51, 0.35, 0.9, 0.1},
        New Single() {20, 7.6, 7.6, 0.9, 0.9, 0.52, 0.4, 0.95, 0.1},
        New Single() {22, 8.2, 8.2, 0.95, 0.95, 0.54, 0.4, 1, 0.1},
        New Single() {24, 9, 9, 1, 1, 0.56, 0.4, 1.05, 0.1},
        New Single() {27, 9.5, 9.5, 1.05, 1.05, 0.6, 0.45, 1.1, 0.1},
        New Single() {30, 10, 10, 1.1, 1.1, 0.65, 0.5, 1.2, 0.1},
        New Single() {33, 10.5, 10.5, 1.17, 1.17, 0.7, 0.5, 1.3, 0.1},
        New Single() {36, 11, 11, 1.26, 1.26, 0.75, 0.6, 1.4, 0.1},
        New Single() {40, 11.5, 11.5, 1.35, 1.35, 0.8, 0.6, 1.5, 0.1}}

    ''' <summary>
    ''' 16 rows with the first column strictly ascending; unlike tmpArraySCHV_P it has no doubled 16
    ''' and 18 rows, and the ninth value is 0 throughout.
    ''' </summary>
    Public tmpArraySCHV_E As Single()() = {
        New Single() {5, 3.2, 3.2, 0.7, 0.7, 0.42, 0.25, 0.65, 0},
        New Single() {6.5, 3.6, 3.6, 0.72, 0.72, 0.42, 0.25, 0.65, 0},
        New Single() {8, 4, 4, 0.74, 0.74, 0.42, 0.25, 0.75, 0},
        New Single() {10, 4.6, 4.6, 0.76, 0.76, 0.42, 0.3, 0.9, 0},
        New Single() {12, 5.2, 5.2, 0.78, 0.78, 0.45, 0.3, 0.95, 0},
        New Single() {14, 5.8, 5.8, 0.81, 0.81, 0.46, 0.3, 1, 0},
        New Single() {16, 6.4, 6.4, 0.84, 0.84, 0.47, 0.35, 1.1, 0},
        New Single() {18, 7, 7, 0.87, 0.87, 0.48, 0.35, 1.15, 0},
        New Single() {20, 7.6, 7.6, 0.9, 0.9, 0.49, 0.4, 1.2, 0},
        New Single() {22, 8.2, 8.2, 0.95, 0.95, 0.51, 0.4, 1.3, 0},
        New Single() {24, 9, 9, 1, 1, 0.53, 0.4, 1.3, 0},
        New Single() {27, 9.5, 9.5, 1.05, 1.05, 0.58, 0.45, 1.3, 0},
        New Single() {30, 10, 10, 1.1, 1.1, 0.63, 0.5, 1.3, 0},
        New Single() {33, 10.5, 10.5, 1.17, 1.17, 0.69, 0.5, 1.3, 0},
        New Single() {36, 11, 11, 1.26, 1.26, 0.74, 0.6, 1.4, 0},
        New Single() {40, 11.5, 11.5, 1.35, 1.35, 0.79, 0.6, 1.55, 0}}

    ''' <summary>
    ''' Nine rows; the seventh and ninth values are 0 in every row.
    ''' </summary>
    Public tmpArraySCHV_L As Single()() = {
        New Single() {12, 3, 3, 0.48, 0.48, 0.3, 0, 0.7, 0},
        New Single() {14, 3.2, 3.2, 0.56, 0.56, 0.32, 0, 0.7, 0},
        New Single() {16, 3.5, 3.5, 0.53, 0.53, 0.34, 0, 0.8, 0},
        New Single() {18, 4, 4, 0.56, 0.56, 0.36, 0, 0.8, 0},
        New Single() {20, 4.5, 4.5, 0.6, 0.6, 0.38, 0, 0.9, 0},
        New Single() {22, 5, 5, 0.64, 0.64, 0.4, 0, 1, 0},
        New Single() {24, 5.5, 5.5, 0.68, 0.68, 0.42, 0, 1, 0},
        New Single() {27, 6, 6, 0.73, 0.73, 0.45, 0, 1.1, 0},
        New Single() {30, 6.5, 6.5, 0.78, 0.78, 0.48, 0, 1.1, 0}}

    ''' <summary>
    ''' 17 rows; 14 and 16 appear twice in the first column and 18, 20 and 30 three times, so the
    ''' first column alone does not identify a row.
    ''' </summary>
    Public tmpArraySCHV_S As Single()() = {
        New Single() {8, 4.5, 4.5, 0.9, 0.9, 0.55, 0.15, 0.9, 0.06},
        New Single() {14, 5.8, 5.8, 0.95, 0.95, 0.6, 0.475, 0.95, 0.06},
        New Single() {14, 6, 6, 0.95, 0.95, 0.8, 0.5, 0.95, 0.1},
        New Single() {16, 6.3, 6.3, 1, 1, 0.65, 0.5, 1, 0.1},
        New Single() {16, 6.5, 6.5, 1, 1, 0.85, 0.5, 1, 0.1},
        New Single() {18, 6.8, 6.8, 1.05, 1.05, 0.7, 0.53, 1.05, 0.1},
        New Single() {18, 7, 7, 1.05, 1.05, 0.9, 0.53, 1.05, 0.1},
        New Single() {18, 10, 10, 1.05, 1.05, 0.8, 0.5, 1.05, 0.06},
        New Single() {20, 7.3, 7.3, 1.1, 1.1, 0.7, 0.55, 1.1, 0.1},
        New Single() {20, 7.5, 7.5, 1.1, 1.1, 0.9, 0.55, 1.1, 0.1},
        New Single() {20, 10, 10, 1.1, 1.1, 0.8, 0.55, 1.1, 0.06},
        New Single() {24, 8.5, 8.5, 1.4, 1.4, 0.95, 0.7, 1.4, 0.06},
        New Single() {26, 6.5, 6.5, 1.6, 1.6, 1, 0.3, 1.5, 0.06},
        New Single() {29, 9, 9, 1.5, 1.5, 1, 0.75, 1.5, 0.08},
        New Single() {30, 8.5, 8.5, 1.35, 1.35, 0.75, 0.7, 1.35, 0.1},
        New Single() {30, 8.7, 8.7, 1.35, 1.35, 0.95, 0.7, 1.35, 0.1},
        New Single() {30, 8.9, 8.9, 1.35, 1.35, 1.15, 0.7, 1.35, 0.1}}

#End Region

#End Region

#Region "Расчет характеристик сечений"
    ''' <summary>
    ''' Reads H (item 24), B (25), T (27), S (29) and R (31). It treats the shape as two B×T flanges
    ''' and an S-thick web, symmetric about both axes, with a fillet of radius R in each of the four
    ''' web-flange corners and no slope. The implicit String-to-Single conversions parse with the
    ''' current culture's decimal separator and throw InvalidCastException on text that is not a
    ''' number, which leaves every output item unchanged.
    ''' </summary>
    Sub DVUT_Paral()
        Dim B, S, R, H, T As Single
        Dim F, Jx, Jy, Wx, Wy, Sx, Sy, ix, iy As Single
        Dim OmegaMax, Jw, Jk, Sx2, Sy2, Ww, CoreY1, CoreY2, CoreX1, CoreX2, Kt As Single
        With frmSechenie
            B = .ListView1.Items(25).SubItems(2).Text
            S = .ListView1.Items(29).SubItems(2).Text
            R = .ListView1.Items(31).SubItems(2).Text
            H = .ListView1.Items(24).SubItems(2).Text
            T = .ListView1.Items(27).SubItems(2).Text
        End With
        ' Gross rectangle minus the two voids beside the web, plus four fillet fillings, each an
        ' R×R square less a quarter disc: R²·(1−π/4) ≈ 0.2146·R². Example: H=20, B=10, T=1, S=0.5,
        ' R=1 gives 200 − 18·9.5 + 0.858 ≈ 29.86.
        F = H * B - (H - 2 * T) * (B - S) + R ^ 2 * (1 - Pi / 4) * 4

        ' Flanges use the parallel-axis rule at H/2−T/2 and the web is taken about its own centre.
        ' Each fillet then counts as an R×R square at H/2−T−R/2 minus a quarter disc. 4/3·R/Pi is
        ' the quarter disc's centroid offset 4R/(3π) from its centre. 0.055·R⁴ matches its
        ' centroidal moment, (π/16 − 4/(9π))·R⁴ ≈ 0.0549·R⁴. The same two constants recur in every
        ' fillet term below.
        Jx = (B * T ^ 3 / 12 + B * T * (H / 2 - T / 2) ^ 2) * 2 + (H - 2 * T) ^ 3 * S / 12 _
            + 4 * (R ^ 4 / 12 + R ^ 2 * (H / 2 - T - R / 2) ^ 2) _
            - 4 * (0.055 * R ^ 4 + Pi * R ^ 2 / 4 * (H / 2 - T - R + 4 / 3 * R / Pi) ^ 2)

        ' Web and both flanges are centred on the y axis, so only the fillets need transfer terms:
        ' S/2+R/2 for the square and S/2+R−4R/(3π) for the quarter disc.
        Jy = (H - 2 * T) * S ^ 3 / 12 + 2 * T * B ^ 3 / 12 _
            + 4 * (R ^ 4 / 12 + R ^ 2 * (S / 2 + R / 2) ^ 2) _
            - 4 * (0.055 * R ^ 4 + Pi * R ^ 2 / 4 * (S / 2 + R - 4 / 3 * R / Pi) ^ 2)

        ' Extreme fibres are at H/2 and B/2 from the centroid, which lies at mid-height and
        ' mid-width by symmetry.
        Wx = Jx * 2 / H
        Wy = Jy * 2 / B
        ' First moment about the x axis of the half section above it: one flange, the upper half
        ' of the web and the two upper fillets.
        Sx = B * T * (H / 2 - T / 2) + (H / 2 - T) * S * (H / 2 - T) / 2 + R ^ 2 * (H / 2 - T - R / 2) * 2 _
            - Pi * R ^ 2 / 4 * (H / 2 - T - R + 4 / 3 * R / Pi) * 2
        ' First moment about the y axis of one side: half of both flanges (T·B²/4 together), half
        ' the web width over its clear height, and the two fillets on that side.
        Sy = T * B ^ 2 / 4 + S ^ 2 / 8 * (H - 2 * T) + R ^ 2 * (S / 2 + R / 2) * 2 _
            - Pi * R ^ 2 / 4 * (S / 2 + R - 4 / 3 * R / Pi) * 2

        ' A negative Jx/F from inconsistent dimensions makes Sqrt return NaN, which OKRUGLENIE
        ' then shows as 0.
        ix = Sqrt(Jx / F)
        iy = Sqrt(Jy / F)
        ' Sectorial coordinate at a flange tip with the pole at the centroid: half the full height
        ' times half the width, using H where Jw uses the midline distance H−T.
        OmegaMax = H * B / 4
        ' Warping constant of a doubly symmetric I: one flange's lateral moment T·B³/12 times
        ' (H−T)²/2, the flange midlines being H−T apart.
        Jw = B ^ 3 * T * (H - T) ^ 2 / 24
        ' Torsion constant as 0.4333… = 1.3/3 times the sum of b·t³ over the two flanges and the
        ' clear web; the fillets are left out.
        Jk = 0.43333333333333335 * (2 * B * T ^ 3 + (H - 2 * T) * S ^ 3)
        Sx2 = 2 * Sx
        Sy2 = 2 * Sy
        Ww = Jw / OmegaMax
        ' Core distances as W/F; the section is symmetric, so the two values on each axis are
        ' equal.
        CoreY1 = Wy / F
        CoreY2 = CoreY1
        CoreX1 = Wx / F
        CoreX2 = CoreX1
        ' Jw is zero only when B, T or H−T is zero. Kt then becomes Infinity or NaN from the
        ' Single division rather than raising an exception.
        Kt = Sqrt(0.38349514563106796 * Jk / Jw)
        With frmSechenie
            ' Items 0 and 1 carry the shear-centre and centroid offsets that the channel routines
            ' fill in; here they are 0. Items 13 and 17 get "-" because this shape has one
            ' sectorial coordinate and one warping modulus.
            .ListView1.Items(0).SubItems(2).Text = 0
            .ListView1.Items(1).SubItems(2).Text = 0
            .ListView1.Items(2).SubItems(2).Text = OKRUGLENIE(F)
            .ListView1.Items(3).SubItems(2).Text = OKRUGLENIE(Kt)
            .ListView1.Items(4).SubItems(2).Text = OKRUGLENIE(Jx)
            .ListView1.Items(5).SubItems(2).Text = OKRUGLENIE(Jy)
            .ListView1.Items(6).SubItems(2).Text = OKRUGLENIE(Wx)
            .ListView1.Items(7).SubItems(2).Text = OKRUGLENIE(Wy)
            .ListView1.Items(8).SubItems(2).Text = OKRUGLENIE(Sx)
            .ListView1.Items(9).SubItems(2).Text = OKRUGLENIE(Sy)
            .ListView1.Items(10).SubItems(2).Text = OKRUGLENIE(ix)
            .ListView1.Items(11).SubItems(2).Text = OKRUGLENIE(iy)
            .ListView1.Items(12).SubItems(2).Text = OKRUGLENIE(OmegaMax)
            .ListView1.Items(13).SubItems(2).Text = "-"
            .ListView1.Items(14).SubItems(2).Text = OKRUGLENIE(Sx2)
            .ListView1.Items(15).SubItems(2).Text = OKRUGLENIE(Sy2)
            .ListView1.Items(16).SubItems(2).Text = OKRUGLENIE(Ww)
            .ListView1.Items(17).SubItems(2).Text = "-"
            .ListView1.Items(18).SubItems(2).Text = OKRUGLENIE(Jw)
            .ListView1.Items(19).SubItems(2).Text = OKRUGLENIE(Jk)
            .ListView1.Items(20).SubItems(2).Text = OKRUGLENIE(CoreY1)
            .ListView1.Items(21).SubItems(2).Text = OKRUGLENIE(CoreY2)
            .ListView1.Items(22).SubItems(2).Text = OKRUGLENIE(CoreX1)
            .ListView1.Items(23).SubItems(2).Text = OKRUGLENIE(CoreX2)
        End With
    End Sub
    ''' <summary>
    ''' Same shape as DVUT_Paral, but the inner flange faces slope by Slope (item 32) and each
    ''' flange tip is rounded with radius R1 (item 30). T is the thickness of the nominal flange
    ''' rectangle. Relative to that rectangle, wedge, rectangle and fillet groups are added beside
    ''' the web and removed near the tips.
    ''' </summary>
    Sub DVUT_Uklon()
        Dim B, S, R, R1, H, T, Slope, Tm, Hc, Lr1, Lr, Hr1, Hr As Single
        Dim F, Jx, Jy, Wx, Wy, Sx, Sy, ix, iy As Single
        Dim OmegaMax, Jw, Jk, Sx2, Sy2, Ww, CoreY1, CoreY2, CoreX1, CoreX2, Kt As Single

        With frmSechenie
            B = .ListView1.Items(25).SubItems(2).Text
            S = .ListView1.Items(29).SubItems(2).Text
            R = .ListView1.Items(31).SubItems(2).Text
            R1 = .ListView1.Items(30).SubItems(2).Text
            H = .ListView1.Items(24).SubItems(2).Text
            T = .ListView1.Items(27).SubItems(2).Text
            Slope = .ListView1.Items(32).SubItems(2).Text
        End With

        ' Tm adds the rise over a quarter of the width to T. Hc = H − Tm is the lever arm that
        ' OmegaMax and Jw use in place of H.
        Tm = T + Slope * B / 4
        Hc = H - Tm
        ' (B−S)/4 is half of one outstand. Lr and Lr1 are the horizontal runs of the sloped face
        ' left after the root fillet and the tip rounding, and Hr and Hr1 are their rises.
        ' Example: B=10, S=0.5, R=1, R1=0.4, Slope=0.12 gives Lr=1.375, Hr=0.165, Lr1=1.975,
        ' Hr1=0.237. If R or R1 exceeds (B−S)/4 the run turns negative and the group terms change
        ' sign without any check.
        Lr1 = (B - S) / 4 - R1
        Lr = (B - S) / 4 - R
        Hr1 = Lr1 * Slope
        Hr = Lr * Slope

        ' At the web root it adds a triangle, the rectangle under the fillet, and a square minus a
        ' quarter disc. The same shapes built on R1 are removed at the tips. Each stands 4 times, two at
        ' each flange, as in Jx and Jy.
        F = B * H - (H - 2 * T) * (B - S) _
            + 4 * (Lr * Hr / 2 + R * Hr + R ^ 2 - Pi * R ^ 2 / 4) _
            - 4 * (Hr1 * Lr1 / 2 + Hr1 * R1 + R1 ^ 2 - Pi * R1 ^ 2 / 4)

        ' Root groups lie between the flange face and the axis, hence distances H/2−T−…; tip
        ' groups lie within the nominal T thickness, hence H/2−T+…, and are subtracted. Each group
        ' is a triangle (Lr·Hr³/36 about its centroid, a third of its height from its base), an
        ' R×Hr rectangle, and a square less a quarter disc.
        Jx = (B * T ^ 3 / 12 + B * T * (H / 2 - T / 2) ^ 2) * 2 + (H - 2 * T) ^ 3 * S / 12 _
            + 4 * (Lr * Hr ^ 3 / 36 + (H / 2 - T - Hr / 3) ^ 2 * Lr * Hr / 2 _
                   + R * Hr ^ 3 / 12 + (H / 2 - T - Hr / 2) ^ 2 * R * Hr _
                   + R ^ 4 / 12 + (H / 2 - T - Hr - R / 2) ^ 2 * R ^ 2 - 0.055 * R ^ 4 _
                   - Pi * R ^ 2 / 4 * (H / 2 - T - Hr - R + 4 / 3 * R / Pi) ^ 2) _
            - 4 * (Lr1 * Hr1 ^ 3 / 36 + (H / 2 - T + Hr1 / 3) ^ 2 * Lr1 * Hr1 / 2 _
                   + R1 * Hr1 ^ 3 / 12 + (H / 2 - T + Hr1 / 2) ^ 2 * R1 * Hr1 _
                   + R1 ^ 4 / 12 + (H / 2 - T + Hr1 + R1 / 2) ^ 2 * R1 ^ 2 - 0.055 * R1 ^ 4 _
                   - Pi * R1 ^ 2 / 4 * (H / 2 - T + Hr1 + R1 - 4 / 3 * R1 / Pi) ^ 2)

        ' Root-side distances run outward from the web face (S/2+R+Lr/3 for the triangle),
        ' tip-side ones inward from the flange edge (B/2−R1−Lr1/3). These are the same groups as
        ' in Jx, turned on their side.
        Jy = (H - 2 * T) * S ^ 3 / 12 + 2 * T * B ^ 3 / 12 _
            + 4 * (Lr ^ 3 * Hr / 36 + (S / 2 + R + Lr / 3) ^ 2 * Lr * Hr / 2 _
                   + R ^ 3 * Hr / 12 + (S / 2 + R / 2) ^ 2 * R * Hr _
                   + R ^ 4 / 12 + (S / 2 + R / 2) ^ 2 * R ^ 2 - 0.055 * R ^ 4 _
                   - Pi * R ^ 2 / 4 * (S / 2 + R - 4 / 3 * R / Pi) ^ 2) _
            - 4 * (Lr1 ^ 3 * Hr1 / 36 + (B / 2 - R1 - Lr1 / 3) ^ 2 * Lr1 * Hr1 / 2 _
                   + R1 ^ 3 * Hr1 / 12 + (B / 2 - R1 / 2) ^ 2 * R1 * Hr1 _
                   + R1 ^ 4 / 12 + (B / 2 - R1 / 2) ^ 2 * R1 ^ 2 - 0.055 * R1 ^ 4 _
                   - Pi * R1 ^ 2 / 4 * (B / 2 - R1 + 4 / 3 * R1 / Pi) ^ 2)

        Wx = Jx * 2 / H
        Wy = Jy * 2 / B

        ' The half section above the x axis holds one flange with its two outstands, so each group
        ' counts twice here against four times in F and Jx.
        Sx = B * T * (H / 2 - T / 2) + (H / 2 - T) * S * (H / 2 - T) / 2 _
            + 2 * (Hr * Lr / 2 * (H / 2 - T - Hr / 3) + Hr * R * (H / 2 - T - Hr / 2) _
                   + R ^ 2 * (H / 2 - T - Hr - R / 2) _
                   - Pi * R ^ 2 / 4 * (H / 2 - T - Hr - R + 4 / 3 * R / Pi)) _
            - 2 * (Lr1 * Hr1 / 2 * (H / 2 - T + Hr1 / 3) + Hr1 * R1 * (H / 2 - T + Hr1 / 2) _
                   + R1 ^ 2 * (H / 2 - T + Hr1 + R1 / 2) _
                   - Pi * R1 ^ 2 / 4 * (H / 2 - T + Hr1 + R1 - 4 / 3 * R1 / Pi))

        ' One side of the y axis holds one outstand of each flange, hence again two of each group.
        Sy = T * B ^ 2 / 4 + S ^ 2 / 8 * (H - 2 * T) _
            + 2 * (Hr * Lr / 2 * (S / 2 + R + Lr / 3) + Hr * R * (S / 2 + R / 2) _
                   + R ^ 2 * (S / 2 + R / 2) _
                   - Pi * R ^ 2 / 4 * (S / 2 + R - 4 / 3 * R / Pi)) _
            - 2 * (Lr1 * Hr1 / 2 * (B / 2 - R1 - Lr1 / 3) + Hr1 * R1 * (B / 2 - R1 / 2) _
                   + R1 ^ 2 * (B / 2 - R1 / 2) _
                   - Pi * R1 ^ 2 / 4 * (B / 2 - R1 + 4 / 3 * R1 / Pi))

        ix = Sqrt(Jx / F)
        iy = Sqrt(Jy / F)
        OmegaMax = Hc * B / 4
        ' Effective thickness T − Slope·B/8 and lever arm Hc replace the T and H−T of the
        ' parallel-flange formula.
        Jw = (T - Slope * B / 8) * Hc ^ 2 * B ^ 3 / 24
        ' The torsion constant ignores the slope and uses the nominal T.
        Jk = 0.43333333333333335 * (2 * B * T ^ 3 + (H - 2 * T) * S ^ 3)
        Sx2 = 2 * Sx
        Sy2 = 2 * Sy
        Ww = Jw / OmegaMax
        CoreY1 = Wy / F
        CoreY2 = CoreY1
        CoreX1 = Wx / F
        CoreX2 = CoreX1
        Kt = Sqrt(0.38349514563106796 * Jk / Jw)
        With frmSechenie
            .ListView1.Items(0).SubItems(2).Text = 0
            .ListView1.Items(1).SubItems(2).Text = 0
            .ListView1.Items(2).SubItems(2).Text = OKRUGLENIE(F)
            .ListView1.Items(3).SubItems(2).Text = OKRUGLENIE(Kt)
            .ListView1.Items(4).SubItems(2).Text = OKRUGLENIE(Jx)
            .ListView1.Items(5).SubItems(2).Text = OKRUGLENIE(Jy)
            .ListView1.Items(6).SubItems(2).Text = OKRUGLENIE(Wx)
            .ListView1.Items(7).SubItems(2).Text = OKRUGLENIE(Wy)
            .ListView1.Items(8).SubItems(2).Text = OKRUGLENIE(Sx)
            .ListView1.Items(9).SubItems(2).Text = OKRUGLENIE(Sy)
            .ListView1.Items(10).SubItems(2).Text = OKRUGLENIE(ix)
            .ListView1.Items(11).SubItems(2).Text = OKRUGLENIE(iy)
            .ListView1.Items(12).SubItems(2).Text = OKRUGLENIE(OmegaMax)
            .ListView1.Items(13).SubItems(2).Text = "-"
            .ListView1.Items(14).SubItems(2).Text = OKRUGLENIE(Sx2)
            .ListView1.Items(15).SubItems(2).Text = OKRUGLENIE(Sy2)
            .ListView1.Items(16).SubItems(2).Text = OKRUGLENIE(Ww)
            .ListView1.Items(17).SubItems(2).Text = "-"
            .ListView1.Items(18).SubItems(2).Text = OKRUGLENIE(Jw)
            .ListView1.Items(19).SubItems(2).Text = OKRUGLENIE(Jk)
            .ListView1.Items(20).SubItems(2).Text = OKRUGLENIE(CoreY1)
            .ListView1.Items(21).SubItems(2).Text = OKRUGLENIE(CoreY2)
            .ListView1.Items(22).SubItems(2).Text = OKRUGLENIE(CoreX1)
            .ListView1.Items(23).SubItems(2).Text = OKRUGLENIE(CoreX2)
        End With
    End Sub
    ''' <summary>
    ''' Dispatches on item 33's text. Only an exact match of the parallel-flange label runs
    ''' DVUT_Paral; any other text, including an empty one, runs the sloped-flange routine, which
    ''' also reads items 30 and 32.
    ''' </summary>
    Sub DVUT_Vybor_Rascheta()
        If frmSechenie.ListView1.Items(33).SubItems(2).Text = "Двутавр с параллельными гранями полок" Then
            DVUT_Paral()
        Else
            DVUT_Uklon()
        End If
    End Sub

    ''' <summary>
    ''' Section with one S-thick web and two B×T flanges on the same side, symmetric only about the
    ''' x axis, with root fillets R, tip roundings R1 and no slope. Z0 must be found before Jy, Wy,
    ''' Sy and the core distances, all of which measure from it. Xsc and Z0 are both measured from
    ''' the outer face of the web.
    ''' </summary>
    Sub SCHVELLER_Paral()
        Dim B, S, R, R1, H, T, H0, Hw, Bf, Xsc As Single
        Dim F, Z0, Jx, Jy, Wx, Wy, Sx, Sy, ix, iy As Single
        Dim Omega1, Omega2, Jw, Jk, Sx2, Sy2, Ww1, Ww2, CoreY1, CoreY2, CoreX1, CoreX2, Kt As Single
        With frmSechenie
            B = .ListView1.Items(25).SubItems(2).Text
            S = .ListView1.Items(29).SubItems(2).Text
            R = .ListView1.Items(31).SubItems(2).Text
            R1 = .ListView1.Items(30).SubItems(2).Text
            H = .ListView1.Items(24).SubItems(2).Text
            T = .ListView1.Items(27).SubItems(2).Text
        End With
        ' H0 is the distance between flange midlines, Hw the clear web height, and Bf the flange
        ' width from the web centreline to the tip.
        H0 = H - T
        Hw = H - 2 * T
        Bf = B - S / 2
        ' Shear-centre offset from the web centreline, 3·Bf²/(H0+6·Bf), shifted by S/2 to the
        ' web's outer face. Example: B=8, S=0.5, H=20, T=1 gives Bf=7.75, H0=19, 180.19/65.5 ≈
        ' 2.751 and Xsc ≈ 2.501.
        Xsc = 3 * Bf ^ 2 / (H0 + 6 * Bf) - S / 2
        ' Web over its clear height plus two full-width flanges, plus two root fillings and minus
        ' two tip roundings, each R²·(1−π/4).
        F = (H - 2 * T) * S + 2 * T * B + R ^ 2 * (1 - Pi / 4) * 2 - R1 ^ 2 * (1 - Pi / 4) * 2
        ' First moment about the web's outer face of the half section above the x axis (half web,
        ' one flange, one root fillet, one tip rounding), divided by half the area. The tip
        ' rounding is removed as a square at B−R1/2 and added back as a quarter disc whose
        ' centroid lies 4R1/(3π) beyond B−R1.
        Z0 = (S * (H / 2 - T) * S / 2 + B ^ 2 * T / 2 + R ^ 2 * (S + R / 2) _
              - Pi * R ^ 2 / 4 * (S + R - 4 / 3 * R / Pi) - R1 ^ 2 * (B - R1 / 2) _
              + Pi * R1 ^ 2 / 4 * (B - R1 + 4 / 3 * R1 / Pi)) / (F / 2)

        ' Same terms as the I-section, but with two root fillets instead of four and with the tip
        ' corners removed. The R1 square and quarter disc sit beyond H/2−T, within the flange
        ' thickness.
        Jx = (B * T ^ 3 / 12 + B * T * (H / 2 - T / 2) ^ 2) * 2 + (H - 2 * T) ^ 3 * S / 12 _
            + 2 * (R ^ 4 / 12 + R ^ 2 * (H / 2 - T - R / 2) ^ 2) _
            - 2 * (0.055 * R ^ 4 + Pi * R ^ 2 / 4 * (H / 2 - T - R + 4 / 3 * R / Pi) ^ 2) _
            - 2 * (R1 ^ 4 / 12 + R1 ^ 2 * (H / 2 - T + R1 / 2) ^ 2) _
            + 2 * (0.055 * R1 ^ 4 + Pi * R1 ^ 2 / 4 * (H / 2 - T + R1 - 4 / 3 * R1 / Pi) ^ 2)

        ' Every part is transferred to the axis at Z0: web at S/2, flanges at B/2, root fillets at
        ' S+R/2, tip corners at B−R1/2, each distance measured from the web's outer face.
        Jy = (H - 2 * T) * S ^ 3 / 12 + (H - 2 * T) * S * (Z0 - S / 2) ^ 2 _
            + B ^ 3 * T / 6 + 2 * B * T * (B / 2 - Z0) ^ 2 _
            + 2 * (R ^ 4 / 12 + R ^ 2 * (Z0 - S - R / 2) ^ 2) _
            - 2 * (0.055 * R ^ 4 + Pi * R ^ 2 / 4 * (Z0 - S - R + 4 / 3 * R / Pi) ^ 2) _
            - 2 * (R1 ^ 4 / 12 + R1 ^ 2 * (B - Z0 - R1 / 2) ^ 2) _
            + 2 * (0.055 * R1 ^ 4 + Pi * R1 ^ 2 / 4 * (B - Z0 - R1 + 4 / 3 * R1 / Pi) ^ 2)

        ' Wy divides by the distance to the flange tips, B−Z0, which is the farther fibre whenever
        ' Z0 < B/2.
        Wx = Jx * 2 / H
        Wy = Jy / (B - Z0)
        ' Half section above the x axis: one flange, the upper half web, one root fillet and one
        ' tip correction.
        Sx = B * T * (H / 2 - T / 2) + (H / 2 - T) * S * (H / 2 - T) / 2 _
            + R ^ 2 * (H / 2 - T - R / 2) - Pi * R ^ 2 / 4 _
            * (H / 2 - T - R + 4 / 3 * R / Pi) - R1 ^ 2 _
            * (H / 2 - T + R1 / 2) + Pi * R1 ^ 2 / 4 _
            * (H / 2 - T + R1 - 4 / 3 * R1 / Pi)

        ' Counts only the two flange strips from Z0 out to the tips, less their tip roundings. It
        ' equals the first moment of the part beyond the y axis only while the web and root
        ' fillets lie wholly on the other side, that is Z0 ≥ S+R.
        Sy = (B - Z0) ^ 2 * T - R1 ^ 2 * (B - Z0 - R1 / 2) * 2 _
            + Pi * R1 ^ 2 / 4 * (B - Z0 - R1 + 4 / 3 * R1 / Pi) * 2

        ix = Sqrt(Jx / F)
        iy = Sqrt(Jy / F)
        ' Sectorial coordinates with the pole at the shear centre, Xsc+S/2 from the web
        ' centreline. Omega1 is taken at the web-flange junction and Omega2 at the flange tip, a
        ' further Bf−(Xsc+S/2) away; both use the half-height H0/2. With the example above, Omega1
        ' ≈ 2.751·9.5 ≈ 26.13 and Omega2 ≈ 4.999·9.5 ≈ 47.49.
        Omega1 = (Xsc + S / 2) * H0 / 2
        Omega2 = (Bf - (Xsc + S / 2)) * H0 / 2
        ' Integral of ω²·t. Along the web ω runs linearly from −Omega1 to Omega1, giving
        ' S·H0·Omega1²/3. Along each flange it runs from Omega1 to −Omega2 over Bf, giving the
        ' (Omega1² + Omega2² − Omega1·Omega2) form.
        Jw = S * H0 * Omega1 ^ 2 / 3 + 2 * T * Bf / 3 * (Omega1 ^ 2 + Omega2 ^ 2 - Omega1 * Omega2)
        ' 0.3733… = 1.12/3 times Σ b·t³ over the flanges and the clear web.
        Jk = 0.37333333333333335 * (2 * B * T ^ 3 + Hw * S ^ 3)
        Sx2 = 2 * Sx
        Sy2 = 2 * Sy
        Ww1 = Jw / Omega1
        Ww2 = Jw / Omega2
        ' Core distances as i²/y, toward the web back at Z0 and toward the tips at B−Z0, so they
        ' differ unless Z0 = B/2.
        CoreY1 = iy ^ 2 / Z0
        CoreY2 = iy ^ 2 / (B - Z0)
        CoreX1 = ix ^ 2 / (H / 2)
        CoreX2 = CoreX1
        Kt = Sqrt(0.38349514563106796 * Jk / Jw)

        With frmSechenie
            ' Items 0 and 1 receive Xsc and Z0 for this shape.
            .ListView1.Items(0).SubItems(2).Text = OKRUGLENIE(Xsc)
            .ListView1.Items(1).SubItems(2).Text = OKRUGLENIE(Z0)
            .ListView1.Items(2).SubItems(2).Text = OKRUGLENIE(F)
            .ListView1.Items(3).SubItems(2).Text = OKRUGLENIE(Kt)
            .ListView1.Items(4).SubItems(2).Text = OKRUGLENIE(Jx)
            .ListView1.Items(5).SubItems(2).Text = OKRUGLENIE(Jy)
            .ListView1.Items(6).SubItems(2).Text = OKRUGLENIE(Wx)
            .ListView1.Items(7).SubItems(2).Text = OKRUGLENIE(Wy)
            .ListView1.Items(8).SubItems(2).Text = OKRUGLENIE(Sx)
            .ListView1.Items(9).SubItems(2).Text = OKRUGLENIE(Sy)
            .ListView1.Items(10).SubItems(2).Text = OKRUGLENIE(ix)
            .ListView1.Items(11).SubItems(2).Text = OKRUGLENIE(iy)
            .ListView1.Items(12).SubItems(2).Text = OKRUGLENIE(Omega1)
            .ListView1.Items(13).SubItems(2).Text = OKRUGLENIE(Omega2)
            .ListView1.Items(14).SubItems(2).Text = OKRUGLENIE(Sx2)
            .ListView1.Items(15).SubItems(2).Text = OKRUGLENIE(Sy2)
            .ListView1.Items(16).SubItems(2).Text = OKRUGLENIE(Ww1)
            .ListView1.Items(17).SubItems(2).Text = OKRUGLENIE(Ww2)
            .ListView1.Items(18).SubItems(2).Text = OKRUGLENIE(Jw)
            .ListView1.Items(19).SubItems(2).Text = OKRUGLENIE(Jk)
            .ListView1.Items(20).SubItems(2).Text = OKRUGLENIE(CoreY1)
            .ListView1.Items(21).SubItems(2).Text = OKRUGLENIE(CoreY2)
            .ListView1.Items(22).SubItems(2).Text = OKRUGLENIE(CoreX1)
            .ListView1.Items(23).SubItems(2).Text = OKRUGLENIE(CoreX2)
        End With
    End Sub
    ''' <summary>
    ''' Channel with sloped inner flange faces (Slope, item 32) and tip rounding R1. T is the
    ''' nominal flange thickness; wedge, rectangle and fillet groups are added at the root and
    ''' removed at the tip as in DVUT_Uklon, once per flange. Xsc divides by Jx here, so Jx must be
    ''' computed first.
    ''' </summary>
    Sub SCHVELLER_Uklon()
        Dim B, S, R, R1, H, T, Slope, Tm, T2, H0, Hw, H2, Bf, Lr1, Lr, Hr1, Hr, Xsc As Single
        Dim F, Z0, Jx, Jy, Wx, Wy, Sx, Sy, ix, iy As Single
        Dim Omega1, Omega2, Jw, Jk, Sx2, Sy2, Ww1, Ww2, CoreY1, CoreY2, CoreX1, CoreX2, Kt As Single

        With frmSechenie
            B = .ListView1.Items(25).SubItems(2).Text
            S = .ListView1.Items(29).SubItems(2).Text
            R = .ListView1.Items(31).SubItems(2).Text
            R1 = .ListView1.Items(30).SubItems(2).Text
            H = .ListView1.Items(24).SubItems(2).Text
            T = .ListView1.Items(27).SubItems(2).Text
            Slope = .ListView1.Items(32).SubItems(2).Text
        End With
        ' Tm adds Slope·B/4 to T and T2 removes Slope·B/2 from it. H0 = H−Tm and H2 = H−T2 are the
        ' two lever arms the shear-centre formula combines. Example: T=1, B=8, Slope=0.1 gives
        ' Tm=1.2 and T2=0.6.
        Tm = T + Slope * B / 4
        T2 = T - Slope * B / 2
        H0 = H - Tm
        Hw = H - 2 * T
        H2 = H - T2
        Bf = B - S / 2
        ' A channel flange has one outstand of width B−S, so half of it is (B−S)/2. DVUT_Uklon,
        ' with two outstands per flange, uses (B−S)/4 for the same half-outstand.
        Lr1 = (B - S) / 2 - R1
        Lr = (B - S) / 2 - R
        Hr1 = Lr1 * Slope
        Hr = Lr * Slope

        ' The fillet shapes stand twice, one outstand in each flange.
        F = (H - 2 * T) * S + 2 * T * B _
            + 2 * (Lr * Hr / 2 + R * Hr + R ^ 2 - Pi * R ^ 2 / 4) _
            - 2 * (Hr1 * Lr1 / 2 + Hr1 * R1 + R1 ^ 2 - Pi * R1 ^ 2 / 4)

        ' The denominator expands term by term to -4 times the area with the fillet shapes counted
        ' once, not to -4·F. Z0 so computed matches the catalogue (16аУ 2.00 cm, 20У 2.07 cm); it
        ' divides by zero only when that area is zero.
        Z0 = 0.6626666666666666 * (12 * B * R1 ^ 2 - 6 * R ^ 2 * Hr - 12 * R ^ 2 * S - 6 * B ^ 2 * T _
                - 3 * H * S ^ 2 - 10 * R ^ 3 - 2 * Lr1 ^ 2 * Hr1 + 6 * T * S ^ 2 _
                - 6 * R1 ^ 2 * Hr1 - 2 * Lr ^ 2 * Hr - 10 * R1 ^ 3 + 3 * Pi * R ^ 3 _
                + 3 * Pi * R1 ^ 3 + 3 * Pi * R ^ 2 * S - 6 * R * Lr * Hr _
                - 12 * R * S * Hr + 6 * B * Lr1 * Hr1 - 3 * Pi * B * R1 ^ 2 + 12 * B * R1 * Hr1 _
                - 6 * Lr1 * R1 * Hr1 - 6 * Lr * S * Hr) / (4 * R1 ^ 2 - 4 * R ^ 2 + Pi * R ^ 2 _
                - 4 * R * Hr - 8 * B * T - 4 * H * S + 2 * Lr1 * Hr1 + 8 * T * S - Pi * R1 ^ 2 _
                + 4 * R1 * Hr1 - 2 * Lr * Hr)

        ' Root groups appear once per flange at H/2−T−…, and tip groups at H/2−T+… are subtracted;
        ' the factor 2 covers the two flanges.
        Jx = (B * T ^ 3 / 12 + B * T * (H / 2 - T / 2) ^ 2) * 2 + (H - 2 * T) ^ 3 * S / 12 _
            + 2 * (Lr * Hr ^ 3 / 36 + Lr * Hr / 2 * (H / 2 - T - Hr / 3) ^ 2 _
                   + R * Hr ^ 3 / 12 + R * Hr * (H / 2 - T - Hr / 2) ^ 2 _
                   + R ^ 4 / 12 + R ^ 2 * (H / 2 - T - Hr - R / 2) ^ 2 - 0.055 * R ^ 4 _
                   - Pi * R ^ 2 / 4 * (H / 2 - T - Hr - R + 4 / 3 * R / Pi) ^ 2) _
            - 2 * (Lr1 * Hr1 ^ 3 / 36 + Lr1 * Hr1 / 2 * (H / 2 - T + Hr1 / 3) ^ 2 _
                   + R1 * Hr1 ^ 3 / 12 + R1 * Hr1 * (H / 2 - T + Hr1 / 2) ^ 2 _
                   + R1 ^ 4 / 12 + R1 ^ 2 * (H / 2 - T + Hr1 + R1 / 2) ^ 2 - 0.055 * R1 ^ 4 _
                   - Pi * R1 ^ 2 / 4 * (H / 2 - T + Hr1 + R1 - 4 / 3 * R1 / Pi) ^ 2)

        ' Same groups transferred to Z0. Root-side distances Z0−S−R−Lr/3 run from the axis back
        ' toward the web, and tip-side distances B−Z0−R1−Lr1/3 run out toward the tips; squaring
        ' makes the sign of each difference irrelevant.
        Jy = (H - 2 * T) * S ^ 3 / 12 + (H - 2 * T) * S * (Z0 - S / 2) ^ 2 _
            + 2 * T * B ^ 3 / 12 + 2 * T * B * (B / 2 - Z0) ^ 2 _
            + 2 * (Lr ^ 3 * Hr / 36 + Lr * Hr / 2 * (Z0 - S - R - Lr / 3) ^ 2 _
                   + R ^ 3 * Hr / 12 + R * Hr * (Z0 - S - R / 2) ^ 2 _
                   + R ^ 4 / 12 + R ^ 2 * (Z0 - S - R / 2) ^ 2 - 0.055 * R ^ 4 _
                   - Pi * R ^ 2 / 4 * (Z0 - S - R + 4 / 3 * R / Pi) ^ 2) _
            - 2 * (Lr1 ^ 3 * Hr1 / 36 + Lr1 * Hr1 / 2 * (B - Z0 - R1 - Lr1 / 3) ^ 2 _
                   + Hr1 * R1 ^ 3 / 12 + R1 * Hr1 * (B - Z0 - R1 / 2) ^ 2 _
                   + R1 ^ 4 / 12 + R1 ^ 2 * (B - Z0 - R1 / 2) ^ 2 - 0.055 * R1 ^ 4 _
                   - Pi * R1 ^ 2 / 4 * (B - Z0 - R1 + 4 / 3 * R1 / Pi) ^ 2)

        ' A zero Jx gives Infinity here in Single arithmetic, which spreads into Omega1, Omega2,
        ' Jw, the warping moduli and Kt. The −S/2 again measures from the web's outer face.
        Xsc = Bf ^ 2 * H0 / 24 / Jx * ((2 * T - 0.05 * S) * (2 * H2 + H0) - 0.1 * Bf * H2) - S / 2

        Wx = Jx * 2 / H
        Wy = Jy / (B - Z0)

        ' The half section above the x axis holds one flange, so the root group and the tip group
        ' appear once each, the tip group inside the inner parentheses with a minus.
        Sx = B * T * (H / 2 - T / 2) + (H / 2 - T) ^ 2 * S / 2 _
            + (Hr * Lr / 2 * (H / 2 - T - Hr / 3) + Hr * R * (H / 2 - T - Hr / 2) _
               + R ^ 2 * (H / 2 - T - Hr - R / 2) _
               - Pi * R ^ 2 / 4 * (H / 2 - T - Hr - R + 4 / 3 * R / Pi) _
               - (Lr1 * Hr1 / 2 * (H / 2 - T + Hr1 / 3) + Hr1 * R1 * (H / 2 - T + Hr1 / 2) _
                  + R1 ^ 2 * (H / 2 - T + Hr1 + R1 / 2) _
                  - Pi * R1 ^ 2 / 4 * (H / 2 - T + Hr1 + R1 - 4 / 3 * R1 / Pi)))

        ' As in SCHVELLER_Paral, only the two flange strips beyond Z0 and their tip groups are
        ' counted; the root wedges and fillets are left out.
        Sy = (B - Z0) ^ 2 * T _
            - 2 * (Lr1 * Hr1 / 2 * (B - Z0 - R1 - Lr1 / 3) + Hr1 * R1 * (B - Z0 - R1 / 2) _
                   + R1 ^ 2 * (B - Z0 - R1 / 2) _
                   - Pi * R1 ^ 2 / 4 * (B - Z0 - R1 + 4 / 3 * R1 / Pi))

        ix = Sqrt(Jx / F)
        iy = Sqrt(Jy / F)
        Omega1 = (Xsc + S / 2) * H0 / 2
        ' Subtracts Slope/2·Bf·(Xsc+S/2) from the parallel-flange tip value, and Jw next subtracts
        ' Slope·Bf²/6·(Omega2²−Omega1²). With Slope = 0 both reduce to the SCHVELLER_Paral
        ' formulas.
        Omega2 = (Bf - (Xsc + S / 2)) * H0 / 2 - Slope / 2 * Bf * (Xsc + S / 2)
        Jw = S * H0 * Omega1 ^ 2 / 3 + 2 * T * Bf / 3 * (Omega1 ^ 2 + Omega2 ^ 2 - Omega1 * Omega2) _
            - Slope * Bf ^ 2 / 6 * (Omega2 ^ 2 - Omega1 ^ 2)
        Jk = 0.37333333333333335 * (2 * B * T ^ 3 + Hw * S ^ 3)
        Sx2 = 2 * Sx
        Sy2 = 2 * Sy
        Ww1 = Jw / Omega1
        Ww2 = Jw / Omega2
        CoreY1 = iy ^ 2 / Z0
        CoreY2 = iy ^ 2 / (B - Z0)
        CoreX1 = ix ^ 2 / (H / 2)
        CoreX2 = CoreX1
        Kt = Sqrt(0.38349514563106796 * Jk / Jw)
        With frmSechenie
            .ListView1.Items(0).SubItems(2).Text = OKRUGLENIE(Xsc)
            .ListView1.Items(1).SubItems(2).Text = OKRUGLENIE(Z0)
            .ListView1.Items(2).SubItems(2).Text = OKRUGLENIE(F)
            .ListView1.Items(3).SubItems(2).Text = OKRUGLENIE(Kt)
            .ListView1.Items(4).SubItems(2).Text = OKRUGLENIE(Jx)
            .ListView1.Items(5).SubItems(2).Text = OKRUGLENIE(Jy)
            .ListView1.Items(6).SubItems(2).Text = OKRUGLENIE(Wx)
            .ListView1.Items(7).SubItems(2).Text = OKRUGLENIE(Wy)
            .ListView1.Items(8).SubItems(2).Text = OKRUGLENIE(Sx)
            .ListView1.Items(9).SubItems(2).Text = OKRUGLENIE(Sy)
            .ListView1.Items(10).SubItems(2).Text = OKRUGLENIE(ix)
            .ListView1.Items(11).SubItems(2).Text = OKRUGLENIE(iy)
            .ListView1.Items(12).SubItems(2).Text = OKRUGLENIE(Omega1)
            .ListView1.Items(13).SubItems(2).Text = OKRUGLENIE(Omega2)
            .ListView1.Items(14).SubItems(2).Text = OKRUGLENIE(Sx2)
            .ListView1.Items(15).SubItems(2).Text = OKRUGLENIE(Sy2)
            .ListView1.Items(16).SubItems(2).Text = OKRUGLENIE(Ww1)
            .ListView1.Items(17).SubItems(2).Text = OKRUGLENIE(Ww2)
            .ListView1.Items(18).SubItems(2).Text = OKRUGLENIE(Jw)
            .ListView1.Items(19).SubItems(2).Text = OKRUGLENIE(Jk)
            .ListView1.Items(20).SubItems(2).Text = OKRUGLENIE(CoreY1)
            .ListView1.Items(21).SubItems(2).Text = OKRUGLENIE(CoreY2)
            .ListView1.Items(22).SubItems(2).Text = OKRUGLENIE(CoreX1)
            .ListView1.Items(23).SubItems(2).Text = OKRUGLENIE(CoreX2)
        End With
    End Sub
    ''' <summary>
    ''' Same exact-text dispatch as DVUT_Vybor_Rascheta with the channel label; any other text runs
    ''' SCHVELLER_Uklon.
    ''' </summary>
    Sub SCHVELL_Vybor_Rascheta()
        If frmSechenie.ListView1.Items(33).SubItems(2).Text = "Швеллер с параллельными гранями полок" Then
            SCHVELLER_Paral()
        Else
            SCHVELLER_Uklon()
        End If
    End Sub

    Sub DVUTAVR_Nesimm()
        Dim B1, B2, T1, T2, S, H, H0, Yd, Yc As Single
        Dim F, Jx, Jy, Wx, Wy, Sx, Sy, ix, iy As Single
        Dim OmegaMax, Jw, Jk, Sx2, Sy2, Ww, CoreY1, CoreY2, CoreX1, CoreX2, Kt As Single
        With frmSechenie
            ' Round on a Decimal gives a Decimal, which the Text assignment turns into a string in
            ' the current culture; the reads below parse it back the same way.
            .ListView1.Items(24).SubItems(2).Text = System.Math.Round(.NumericUpDown1.Value, 2)
            .ListView1.Items(25).SubItems(2).Text = System.Math.Round(.NumericUpDown2.Value, 2)
            .ListView1.Items(26).SubItems(2).Text = System.Math.Round(.NumericUpDown3.Value, 2)
            .ListView1.Items(27).SubItems(2).Text = System.Math.Round(.NumericUpDown4.Value, 2)
            .ListView1.Items(28).SubItems(2).Text = System.Math.Round(.NumericUpDown5.Value, 2)
            .ListView1.Items(29).SubItems(2).Text = System.Math.Round(.NumericUpDown6.Value, 2)
            .ListView1.Items(30).SubItems(2).Text = 0
            .ListView1.Items(31).SubItems(2).Text = 0
            .ListView1.Items(32).SubItems(2).Text = 0
        End With
        With frmSechenie
            B1 = .ListView1.Items(25).SubItems(2).Text
            B2 = .ListView1.Items(26).SubItems(2).Text
            T1 = .ListView1.Items(27).SubItems(2).Text
            T2 = .ListView1.Items(28).SubItems(2).Text
            S = .ListView1.Items(29).SubItems(2).Text
            H = .ListView1.Items(24).SubItems(2).Text
        End With

        ' Distance between flange midlines. For the worked example B1=B2=20, T1=T2=1, S=1, H=22 it
        ' is 21.
        H0 = H - (T1 + T2) / 2
        ' Shear-centre height H0·I1/(I1+I2) with I = T·B³/12 for each flange; the 12 cancels.
        ' Equal flanges give H0/2, which is 10.5 in the example. If both flanges have zero lateral
        ' stiffness the result is NaN.
        Yd = T1 * B1 ^ 3 * H0 / (T1 * B1 ^ 3 + T2 * B2 ^ 3)
        ' Centroid height: flange 1's moment B1·T1·H0 plus the web's, taken between T2/2 and
        ' H0−T1/2, over the area. Numerator and denominator are both scaled, the denominator being
        ' 2·F. The example gives 5040/4/120 = 10.5.
        Yc = (4 * H0 ^ 2 * S + T1 ^ 2 * S - T2 ^ 2 * S + 8 * B1 * H0 * T1 - 4 * H0 * T1 * S) / 4 _
            / (2 * B1 * T1 + 2 * B2 * T2 + 2 * H0 * S - T1 * S - T2 * S)

        ' The web is counted between the flange midlines less half of each flange, H0−T1/2−T2/2,
        ' giving 20+20+20 = 60 in the example.
        F = B1 * T1 + B2 * T2 + S * (H0 - T1 / 2 - T2 / 2)
        ' Each flange is taken about its own centre plus a transfer over H0−Yc or Yc. The web term
        ' is S·(b³−a³)/3 for the web ends a = T2/2−Yc and b = H0−T1/2−Yc, written with doubled
        ' distances and the sign folded into the first cube.
        Jx = B1 * T1 * (T1 ^ 2 / 12 + (H0 - Yc) ^ 2) _
            - S / 24 * ((2 * Yc - 2 * H0 + T1) ^ 3 + (T2 - 2 * Yc) ^ 3) _
            + B2 * T2 * (T2 ^ 2 / 12 + Yc ^ 2)
        ' All three plates are centred on the y axis, so no transfer terms are needed.
        Jy = B1 ^ 3 * T1 / 12 + S ^ 3 * (H0 - T1 / 2 - T2 / 2) / 12 + B2 ^ 3 * T2 / 12
        ' Extreme fibres are the outer faces, Yc+T2/2 below and H0−Yc+T1/2 above the centroid.
        ' My_Max picks the farther, and Wy likewise uses the wider flange.
        Wx = Jx / My_Max(Yc + T2 / 2, H0 - Yc + T1 / 2)
        Wy = Jy / My_Max(B1 / 2, B2 / 2)

        ' Three cases by where the neutral axis falls. Inside flange 2, only part of that flange
        ' lies below it. If the centroid's height above the bottom face, Yc+T2/2, is at least
        ' H−T1, only part of flange 1 lies above it. Otherwise flange 2 plus the web from T2/2 to
        ' Yc count. In the example, Sx = 20·10.5 + 1·10²/2 = 260.
        If Yc <= T2 / 2 Then
            Sx = (Yc + T2 / 2) ^ 2 / 2 * B2
        ElseIf Yc + T2 / 2 >= H - T1 Then
            Sx = (H - (Yc + T2 / 2)) ^ 2 / 2 * B1
        Else
            Sx = T2 * B2 * Yc + S * (Yc - T2 / 2) ^ 2 / 2
        End If
        ' Half of each plate lies on one side of the y axis, each contributing b²·t/8.
        Sy = T1 * B1 ^ 2 / 8 + T2 * B2 ^ 2 / 8 + S ^ 2 / 8 * (H0 - T1 / 2 - T2 / 2)

        ix = Sqrt(Jx / F)
        iy = Sqrt(Jy / F)
        ' Sectorial coordinates at the flange tips with the pole at the shear centre: Yd·B2/2 for
        ' flange 2 and (H0−Yd)·B1/2 for flange 1, keeping the larger. The example gives 105 for
        ' both.
        OmegaMax = My_Max(Yd * B2 / 2, (H0 - Yd) * B1 / 2)
        ' Warping constant H0²·I1·I2/(I1+I2) with I = T·B³/12; in the example 441·8000/24 =
        ' 147000.
        Jw = H0 ^ 2 * T1 * T2 * B1 ^ 3 * B2 ^ 3 / 12 / (T1 * B1 ^ 3 + T2 * B2 ^ 3)
        ' Σ b·t³/3 with the web's clear height H−T1−T2 and no form factor, unlike the 1.3/3 and
        ' 1.12/3 factors of the routines above.
        Jk = 1 / 3 * (T1 ^ 3 * B1 + T2 ^ 3 * B2 + S ^ 3 * (H - T1 - T2))
        Sx2 = 2 * Sx
        Sy2 = 2 * Sy
        Ww = Jw / OmegaMax
        ' CoreY uses the wider flange's half-width. CoreX1 divides by the distance to flange 2's
        ' outer face and CoreX2 by the distance to flange 1's.
        CoreY1 = iy ^ 2 / My_Max(B1 / 2, B2 / 2)
        CoreY2 = CoreY1
        CoreX1 = ix ^ 2 / (Yc + T2 / 2)
        CoreX2 = ix ^ 2 / (H0 - Yc + T1 / 2)
        Kt = Sqrt(0.38349514563106796 * Jk / Jw)

        With frmSechenie
            ' Items 0 and 1 show the shear-centre and centroid heights above flange 2's outer
            ' face, hence the T2/2 added to each.
            .ListView1.Items(0).SubItems(2).Text = OKRUGLENIE(Yd + T2 / 2)
            .ListView1.Items(1).SubItems(2).Text = OKRUGLENIE(Yc + T2 / 2)
            .ListView1.Items(2).SubItems(2).Text = OKRUGLENIE(F)
            .ListView1.Items(3).SubItems(2).Text = OKRUGLENIE(Kt)
            .ListView1.Items(4).SubItems(2).Text = OKRUGLENIE(Jx)
            .ListView1.Items(5).SubItems(2).Text = OKRUGLENIE(Jy)
            .ListView1.Items(6).SubItems(2).Text = OKRUGLENIE(Wx)
            .ListView1.Items(7).SubItems(2).Text = OKRUGLENIE(Wy)
            .ListView1.Items(8).SubItems(2).Text = OKRUGLENIE(Sx)
            .ListView1.Items(9).SubItems(2).Text = OKRUGLENIE(Sy)
            .ListView1.Items(10).SubItems(2).Text = OKRUGLENIE(ix)
            .ListView1.Items(11).SubItems(2).Text = OKRUGLENIE(iy)
            .ListView1.Items(12).SubItems(2).Text = OKRUGLENIE(OmegaMax)
            .ListView1.Items(13).SubItems(2).Text = "-"
            .ListView1.Items(14).SubItems(2).Text = OKRUGLENIE(Sx2)
            .ListView1.Items(15).SubItems(2).Text = OKRUGLENIE(Sy2)
            .ListView1.Items(16).SubItems(2).Text = OKRUGLENIE(Ww)
            .ListView1.Items(17).SubItems(2).Text = "-"
            .ListView1.Items(18).SubItems(2).Text = OKRUGLENIE(Jw)
            .ListView1.Items(19).SubItems(2).Text = OKRUGLENIE(Jk)
            .ListView1.Items(20).SubItems(2).Text = OKRUGLENIE(CoreY1)
            .ListView1.Items(21).SubItems(2).Text = OKRUGLENIE(CoreY2)
            .ListView1.Items(22).SubItems(2).Text = OKRUGLENIE(CoreX1)
            .ListView1.Items(23).SubItems(2).Text = OKRUGLENIE(CoreX2)
        End With
    End Sub

    ''' <summary>
    ''' Closed section of two copies of the SCHVELLER_Paral channel placed toe to toe. Each
    ''' channel's flange tips lie on the shared vertical axis and its outer web face is B from it.
    ''' It reads the same items and computes the single-channel centroid Z0, then doubles or
    ''' transfers that channel's properties.
    ''' </summary>
    Sub KOROB_Schvell()
        Dim B, S, R, R1, H, T, Hw, H0, Bf As Single
        Dim F, Z0, Jx, Jy, Wx, Wy, Sx, Sy, ix, iy As Single
        Dim OmegaMax, Jw, Jk, Sx2, Sy2, Ww, CoreY1, CoreY2, CoreX1, CoreX2, Kt As Single
        With frmSechenie
            B = .ListView1.Items(25).SubItems(2).Text
            S = .ListView1.Items(29).SubItems(2).Text
            R = .ListView1.Items(31).SubItems(2).Text
            R1 = .ListView1.Items(30).SubItems(2).Text
            H = .ListView1.Items(24).SubItems(2).Text
            T = .ListView1.Items(27).SubItems(2).Text
        End With
        Hw = H - 2 * T
        H0 = H - T
        Bf = B - S / 2
        ' Twice the single-channel area of SCHVELLER_Paral.
        F = ((H - 2 * T) * S + 2 * T * B + R ^ 2 * (1 - Pi / 4) * 2 - R1 ^ 2 * (1 - Pi / 4) * 2) * 2
        ' Same single-channel first moment as in SCHVELLER_Paral, divided by a quarter of the
        ' doubled area, which is half of one channel.
        Z0 = (S ^ 2 * (H / 2 - T) / 2 + B ^ 2 * T / 2 + R ^ 2 * (S + R / 2) _
              - Pi * R ^ 2 / 4 * (S + R - 4 / 3 * R / Pi) - R1 ^ 2 * (B - R1 / 2) _
              + Pi * R1 ^ 2 / 4 * (B - R1 + 4 / 3 * R1 / Pi)) / (F / 4)

        ' Both channels share the x axis, so Jx is twice one channel's.
        Jx = 2 * ((B * T ^ 3 / 12 + B * T * (H / 2 - T / 2) ^ 2) * 2 + (H - 2 * T) ^ 3 * S / 12 _
            + 2 * (R ^ 4 / 12 + R ^ 2 * (H / 2 - T - R / 2) ^ 2) _
            - 2 * (0.055 * R ^ 4 + Pi * R ^ 2 / 4 * (H / 2 - T - R + 4 / 3 * R / Pi) ^ 2) _
            - 2 * (R1 ^ 4 / 12 + R1 ^ 2 * (H / 2 - T + R1 / 2) ^ 2) _
            + 2 * (0.055 * R1 ^ 4 + Pi * R1 ^ 2 / 4 * (H / 2 - T + R1 - 4 / 3 * R1 / Pi) ^ 2))

        ' Each channel's Jy about its own centroid, then F/2·(B−Z0)² moves it to the shared axis
        ' at its flange tips, and the sum is doubled.
        Jy = 2 * ((H - 2 * T) * S ^ 3 / 12 + (H - 2 * T) * S * (Z0 - S / 2) ^ 2 _
            + B ^ 3 * T / 6 + 2 * B * T * (B / 2 - Z0) ^ 2 _
            + 2 * (R ^ 4 / 12 + R ^ 2 * (Z0 - S - R / 2) ^ 2) _
            - 2 * (0.055 * R ^ 4 + Pi * R ^ 2 / 4 * (Z0 - S - R + 4 / 3 * R / Pi) ^ 2) _
            - 2 * (R1 ^ 4 / 12 + R1 ^ 2 * (B - Z0 - R1 / 2) ^ 2) _
            + 2 * (0.055 * R1 ^ 4 + Pi * R1 ^ 2 / 4 * (B - Z0 - R1 + 4 / 3 * R1 / Pi) ^ 2) _
            + F / 2 * (B - Z0) ^ 2)

        ' The outer web faces are B from the shared y axis, hence Wy = Jy/B and later CoreY1 =
        ' iy²/B.
        Wx = Jx * 2 / H
        Wy = Jy / B

        Sx = 2 * (B * T * (H / 2 - T / 2) + (H / 2 - T) ^ 2 * S / 2 _
            + R ^ 2 * (H / 2 - T - R / 2) - Pi * R ^ 2 / 4 * (H / 2 - T - R + 4 / 3 * R / Pi) _
            - R1 ^ 2 * (H / 2 - T + R1 / 2) + Pi * R1 ^ 2 / 4 * (H / 2 - T + R1 - 4 / 3 * R1 / Pi))
        ' One channel, the part on one side of the y axis, has area F/2 with its centroid B−Z0
        ' from that axis.
        Sy = (B - Z0) * F / 2

        ix = Sqrt(Jx / F)
        iy = Sqrt(Jy / F)
        ' Here Bf = B−S/2 is the flange width to the web centreline. When T·H0 = 2·S·Bf the factor
        ' is zero, OmegaMax and Jw are zero, Ww becomes 0/0 and Kt a division by zero. When 2·S·Bf
        ' is larger, OmegaMax and Ww come out negative.
        OmegaMax = Bf * H0 / 2 * (T * H0 - 2 * S * Bf) / (T * H0 + 2 * S * Bf)
        Jw = 2 / 3 * OmegaMax ^ 2 * (2 * Bf * T + H0 * S)
        ' 0.7466… is twice the channel's 1.12/3 factor, so Jk doubles one channel's torsion
        ' constant.
        Jk = 0.7466666666666667 * (2 * B * T ^ 3 + Hw * S ^ 3)
        Sx2 = 2 * Sx
        Sy2 = 2 * Sy
        Ww = Jw / OmegaMax
        CoreY1 = iy ^ 2 / B
        CoreY2 = CoreY1
        CoreX1 = ix ^ 2 / (H / 2)
        CoreX2 = CoreX1
        Kt = Sqrt(0.38349514563106796 * Jk / Jw)

        With frmSechenie
            .ListView1.Items(0).SubItems(2).Text = 0
            .ListView1.Items(1).SubItems(2).Text = 0
            .ListView1.Items(2).SubItems(2).Text = OKRUGLENIE(F)
            .ListView1.Items(3).SubItems(2).Text = OKRUGLENIE(Kt)
            .ListView1.Items(4).SubItems(2).Text = OKRUGLENIE(Jx)
            .ListView1.Items(5).SubItems(2).Text = OKRUGLENIE(Jy)
            .ListView1.Items(6).SubItems(2).Text = OKRUGLENIE(Wx)
            .ListView1.Items(7).SubItems(2).Text = OKRUGLENIE(Wy)
            .ListView1.Items(8).SubItems(2).Text = OKRUGLENIE(Sx)
            .ListView1.Items(9).SubItems(2).Text = OKRUGLENIE(Sy)
            .ListView1.Items(10).SubItems(2).Text = OKRUGLENIE(ix)
            .ListView1.Items(11).SubItems(2).Text = OKRUGLENIE(iy)
            .ListView1.Items(12).SubItems(2).Text = OKRUGLENIE(OmegaMax)
            .ListView1.Items(13).SubItems(2).Text = "-"
            .ListView1.Items(14).SubItems(2).Text = OKRUGLENIE(Sx2)
            .ListView1.Items(15).SubItems(2).Text = OKRUGLENIE(Sy2)
            .ListView1.Items(16).SubItems(2).Text = OKRUGLENIE(Ww)
            .ListView1.Items(17).SubItems(2).Text = "-"
            .ListView1.Items(18).SubItems(2).Text = OKRUGLENIE(Jw)
            .ListView1.Items(19).SubItems(2).Text = OKRUGLENIE(Jk)
            .ListView1.Items(20).SubItems(2).Text = OKRUGLENIE(CoreY1)
            .ListView1.Items(21).SubItems(2).Text = OKRUGLENIE(CoreY2)
            .ListView1.Items(22).SubItems(2).Text = OKRUGLENIE(CoreX1)
            .ListView1.Items(23).SubItems(2).Text = OKRUGLENIE(CoreX2)
        End With
    End Sub
    ''' <summary>
    ''' Welded box of two B×T flanges and two S-thick webs at the outer edges, symmetric about both
    ''' axes, without fillets. Like DVUTAVR_Nesimm it copies rounded NumericUpDown values into the
    ''' input items first. B and T go into both items 25/26 and 27/28 because the flanges are equal,
    ''' and items 30–32 are zeroed.
    ''' </summary>
    Sub KOROB_Svarnoy()
        Dim B, H, T, S, H0, Hw, Bf As Single
        Dim F, Jx, Jy, Wx, Wy, Sx, Sy, ix, iy As Single
        Dim OmegaMax, Jw, Jk, Sx2, Sy2, Ww, CoreY1, CoreY2, CoreX1, CoreX2, Kt As Single

        With frmSechenie
            .ListView1.Items(24).SubItems(2).Text = System.Math.Round(.NumericUpDown12.Value, 2)
            .ListView1.Items(25).SubItems(2).Text = System.Math.Round(.NumericUpDown11.Value, 2)
            .ListView1.Items(26).SubItems(2).Text = System.Math.Round(.NumericUpDown11.Value, 2)
            .ListView1.Items(27).SubItems(2).Text = System.Math.Round(.NumericUpDown8.Value, 2)
            .ListView1.Items(28).SubItems(2).Text = System.Math.Round(.NumericUpDown8.Value, 2)
            .ListView1.Items(29).SubItems(2).Text = System.Math.Round(.NumericUpDown7.Value, 2)
            .ListView1.Items(30).SubItems(2).Text = 0
            .ListView1.Items(31).SubItems(2).Text = 0
            .ListView1.Items(32).SubItems(2).Text = 0
        End With

        With frmSechenie
            B = .ListView1.Items(25).SubItems(2).Text
            H = .ListView1.Items(24).SubItems(2).Text
            T = .ListView1.Items(27).SubItems(2).Text
            S = .ListView1.Items(29).SubItems(2).Text
        End With

        ' Bf is half the distance between web centrelines, (B−S)/2, unlike the B−S/2 of
        ' KOROB_Schvell.
        H0 = H - T
        Hw = H - 2 * T
        Bf = (B - S) / 2
        ' Two flanges over the full width plus two webs over the clear height.
        F = B * 2 * T + Hw * S * 2

        ' Two flanges with transfer to H/2−T/2, plus two webs whose own moments add to Hw³·S/6.
        Jx = (B * T ^ 3 / 12 + B * T * (H / 2 - T / 2) ^ 2) * 2 + Hw ^ 3 * S / 6
        ' Flanges about their own centre, 2·T·B³/12, and the two webs about their own centre plus
        ' transfer to B/2−S/2.
        Jy = B ^ 3 * T / 6 + Hw * S ^ 3 / 6 + Hw * S * 2 * (B / 2 - S / 2) ^ 2
        Wx = Jx / (H / 2)
        Wy = Jy / (B / 2)
        ' Upper half: one flange plus the upper halves of both webs, 2·S·(H/2−T)·(H/2−T)/2.
        Sx = B * T * (H / 2 - T / 2) + (H / 2 - T) ^ 2 * S
        ' One side: half of both flanges, 2·T·(B/2)·(B/4), plus one whole web at B/2−S/2.
        Sy = B ^ 2 / 4 * T + Hw * S * (B / 2 - S / 2)

        ix = Sqrt(Jx / F)
        iy = Sqrt(Jy / F)
        ' Same closed-section expression as KOROB_Schvell, taken in absolute value so OmegaMax and
        ' Ww are never negative. Example: B=21, S=1, H=21, T=1 gives Bf=10, H0=20 and T·H0 =
        ' 2·S·Bf = 20, so OmegaMax and Jw are 0.
        OmegaMax = Abs(Bf * H0 / 2 * (T * H0 - 2 * S * Bf) / (T * H0 + 2 * S * Bf))
        Jw = 2 / 3 * OmegaMax ^ 2 * (2 * Bf * T + H0 * S)
        ' (B−S)·T³ for the two flanges over the span between web centres plus Hw·S³, times 2/3.
        Jk = 2 / 3 * (2 * (B - S) / 2 * T ^ 3 + Hw * S ^ 3)
        Sx2 = 2 * Sx
        Sy2 = 2 * Sy
        Ww = Jw / OmegaMax
        CoreY1 = iy ^ 2 / (B / 2)
        CoreY2 = CoreY1
        CoreX1 = ix ^ 2 / (H / 2)
        CoreX2 = CoreX1
        ' Kt is computed even when Jw is zero; Single division then gives Infinity or NaN without
        ' an exception, and the display step below replaces it.
        Kt = Sqrt(0.38349514563106796 * Jk / Jw)

        With frmSechenie
            .ListView1.Items(0).SubItems(2).Text = 0
            .ListView1.Items(1).SubItems(2).Text = 0
            .ListView1.Items(2).SubItems(2).Text = OKRUGLENIE(F)
            ' A zero Jw, or below a zero OmegaMax, shows "∞" instead of the non-finite value, as
            ' in the example where both are zero.
            If Jw <> 0 Then
                .ListView1.Items(3).SubItems(2).Text = OKRUGLENIE(Kt)
            Else
                .ListView1.Items(3).SubItems(2).Text = "∞"
            End If
            .ListView1.Items(4).SubItems(2).Text = OKRUGLENIE(Jx)
            .ListView1.Items(5).SubItems(2).Text = OKRUGLENIE(Jy)
            .ListView1.Items(6).SubItems(2).Text = OKRUGLENIE(Wx)
            .ListView1.Items(7).SubItems(2).Text = OKRUGLENIE(Wy)
            .ListView1.Items(8).SubItems(2).Text = OKRUGLENIE(Sx)
            .ListView1.Items(9).SubItems(2).Text = OKRUGLENIE(Sy)
            .ListView1.Items(10).SubItems(2).Text = OKRUGLENIE(ix)
            .ListView1.Items(11).SubItems(2).Text = OKRUGLENIE(iy)
            .ListView1.Items(12).SubItems(2).Text = OKRUGLENIE(OmegaMax)
            .ListView1.Items(13).SubItems(2).Text = "-"
            .ListView1.Items(14).SubItems(2).Text = OKRUGLENIE(Sx2)
            .ListView1.Items(15).SubItems(2).Text = OKRUGLENIE(Sy2)
            If OmegaMax <> 0 Then
                .ListView1.Items(16).SubItems(2).Text = OKRUGLENIE(Ww)
            Else
                .ListView1.Items(16).SubItems(2).Text = "∞"
            End If
            .ListView1.Items(17).SubItems(2).Text = "-"
            .ListView1.Items(18).SubItems(2).Text = OKRUGLENIE(Jw)
            .ListView1.Items(19).SubItems(2).Text = OKRUGLENIE(Jk)
            .ListView1.Items(20).SubItems(2).Text = OKRUGLENIE(CoreY1)
            .ListView1.Items(21).SubItems(2).Text = OKRUGLENIE(CoreY2)
            .ListView1.Items(22).SubItems(2).Text = OKRUGLENIE(CoreX1)
            .ListView1.Items(23).SubItems(2).Text = OKRUGLENIE(CoreX2)
        End With
    End Sub
#End Region

#Region "Часто используемые функции"
    ''' <summary>
    ''' Rounds a result for display to fewer decimals as the value grows: 7 below 0.0001, then 6, 5,
    ''' 4, 3, 2 and 1 for each range up to 100000, and from there by mantissa through RoundExp.
    ''' Example: 0.0123456 → 0.0123, 123.456 → 123.46, 12345.67 → 12345.7.
    ''' </summary>
    Function OKRUGLENIE(ByVal Peremannaya As Single) As Double
        ' Any error inside is skipped, and the result keeps its value so far, 0 if nothing was
        ' assigned.
        On Error Resume Next
        ' Every negative value lands in this branch, so negatives get 7 decimals whatever their
        ' size. NaN fails every comparison and falls through all branches, so the function returns
        ' 0.
        If Peremannaya < 0.0001 Then
            OKRUGLENIE = Round(Peremannaya, 7)
        End If
        If Peremannaya >= 0.0001 And Peremannaya < 0.001 Then
            OKRUGLENIE = Round(Peremannaya, 6)
        End If
        If Peremannaya >= 0.001 And Peremannaya < 0.01 Then
            OKRUGLENIE = Round(Peremannaya, 5)
        End If
        If Peremannaya >= 0.01 And Peremannaya < 10 Then
            OKRUGLENIE = Round(Peremannaya, 4)
        End If
        If Peremannaya >= 10 And Peremannaya < 100 Then
            OKRUGLENIE = Round(Peremannaya, 3)
        End If
        If Peremannaya >= 100 And Peremannaya < 1000 Then
            OKRUGLENIE = Round(Peremannaya, 2)
        End If
        If Peremannaya >= 1000 And Peremannaya < 100000 Then
            OKRUGLENIE = Round(Peremannaya, 1)
        End If
        ' Infinity also lands here, and its scaling in RoundExp turns it into NaN.
        If Peremannaya >= 100000 Then
            OKRUGLENIE = RoundExp(Peremannaya, 7)
        End If
    End Function

    ''' <summary>
    ''' Factor is 10 raised to floor(log10|d|), so d/Factor lies in [1, 10) and n decimals of it are
    ''' kept. Example: d=1234567.8, n=2 gives Factor 1e6, mantissa 1.23 and 1230000. Int floors
    ''' toward minus infinity, so for |d| &lt; 1 the factor is a negative power (0.05 → 0.01). d = 0
    ''' gives NaN; OKRUGLENIE calls it only from 100000 up.
    ''' </summary>
    Function RoundExp(ByVal d As Single, Optional ByVal n As Integer = 0) As Double
        Dim Factor As Double = 10 ^ Int(Log(Abs(d)) / Log(10))
        Return Round(d / Factor, n) * Factor
    End Function

    ''' <summary>
    ''' IIf evaluates both arguments and returns Object, converted back to Double implicitly. Ties
    ''' return A, and if either is NaN the comparison fails and B is returned.
    ''' </summary>
    Function My_Max(ByVal A As Double, ByVal B As Double) As Double
        Return IIf(A >= B, A, B)
    End Function

    ''' <summary>
    ''' Ties return A; if either argument is NaN, B is returned.
    ''' </summary>
    Function My_Min(ByVal A As Double, ByVal B As Double) As Double
        Return IIf(A <= B, A, B)
    End Function

    ''' <summary>
    ''' Appends STR at the end of frmReport.RtfRep in "times" at the given size and style, raised by
    ''' FNTPodyem pixels (6 by default). Setting SelectionStart to TextLength leaves an empty
    ''' selection at the end, so the formatting set next applies to the text inserted by
    ''' SelectedText.
    ''' </summary>
    Sub T_UP(ByVal STR As String, Optional ByVal FNTSize As Integer = 10, Optional ByVal FNTStyle As FontStyle = FontStyle.Italic, Optional ByVal FNTPodyem As Integer = 6)
        With frmReport.RtfRep
            .SelectionStart = .TextLength
            .SelectionFont = New Font("times", FNTSize, FNTStyle)
            .SelectionCharOffset = FNTPodyem
            .SelectedText = STR
        End With
    End Sub

    ''' <summary>
    ''' Same as T_UP but lowered by FNTSpusk (−4 by default) and upright by default.
    ''' </summary>
    Sub T_SUB(ByVal STR As String, Optional ByVal FNTSize As Integer = 10, Optional ByVal FNTStyle As FontStyle = FontStyle.Regular, Optional ByVal FNTSpusk As Integer = -4)
        With frmReport.RtfRep
            .SelectionStart = .TextLength
            .SelectionFont = New Font("times", FNTSize, FNTStyle)
            .SelectionCharOffset = FNTSpusk
            .SelectedText = STR
        End With
    End Sub

    ''' <summary>
    ''' T_SUB that also sets SelectionColor before inserting.
    ''' </summary>
    Sub T_SUBCOLOR(ByVal STR As String, ByVal FNTColor As Color, Optional ByVal FNTSize As Integer = 10, Optional ByVal FNTStyle As FontStyle = FontStyle.Regular, Optional ByVal FNTSpusk As Integer = -4)
        With frmReport.RtfRep
            .SelectionStart = .TextLength
            .SelectionFont = New Font("times", FNTSize, FNTStyle)
            .SelectionColor = FNTColor
            .SelectionCharOffset = FNTSpusk
            .SelectedText = STR
        End With
    End Sub

    ''' <summary>
    ''' Appends body text at the end with the given font size, style, alignment, bullet, left indent
    ''' in pixels and vertical offset. Alignment, bullet and indent are paragraph properties, so
    ''' they apply to the whole paragraph holding the caret, including text already appended to it.
    ''' </summary>
    Sub T_TEXT(ByVal STR As String, Optional ByVal FNTStyle As FontStyle = FontStyle.Regular, Optional ByVal TXTAlign As HorizontalAlignment = HorizontalAlignment.Left, Optional ByVal FNTSize As Integer = 11, Optional ByVal TXTBullet As Boolean = False, Optional ByVal TXT_Otstup As Integer = 0, Optional ByVal TXTUPDOWN As Integer = 0)
        With frmReport.RtfRep
            .Select(.TextLength - Len(STR), Len(STR))
            .SelectionStart = .TextLength
            .SelectionFont = New Font("times", FNTSize, FNTStyle)
            .SelectionAlignment = TXTAlign
            .SelectionBullet = TXTBullet
            .SelectionCharOffset = TXTUPDOWN
            .SelectionIndent = TXT_Otstup
            .SelectedText = STR
        End With
    End Sub

    ''' <summary>
    ''' T_TEXT with a colour and without the vertical-offset parameter; it does not set
    ''' SelectionCharOffset.
    ''' </summary>
    Sub T_TEXTCOLOR(ByVal STR As String, ByVal FNTColor As Color, Optional ByVal FNTStyle As FontStyle = FontStyle.Regular, Optional ByVal TXTAlign As HorizontalAlignment = HorizontalAlignment.Left, Optional ByVal FNTSize As Integer = 11, Optional ByVal TXTBullet As Boolean = False, Optional ByVal TXT_Otstup As Integer = 0)
        With frmReport.RtfRep
            .Select(.TextLength - Len(STR), Len(STR))
            .SelectionStart = .TextLength
            .SelectionFont = New Font("times", FNTSize, FNTStyle)
            .SelectionAlignment = TXTAlign
            .SelectionBullet = TXTBullet
            .SelectionColor = FNTColor
            .SelectionIndent = TXT_Otstup
            .SelectedText = STR
        End With
    End Sub

    ''' <summary>
    ''' Starts a new paragraph, so that following T_TEXT calls can set a different alignment or
    ''' indent.
    ''' </summary>
    Sub TXTCRLF()
        frmReport.RtfRep.AppendText(vbCrLf)
    End Sub

    ''' <summary>
    ''' Works on the raw RTF. It cuts everything from the last closing brace, then appends
    ''' Str_newCYR2, \sa10 (10 twips of space after), \fs with the size in half-points (11 → \fs22)
    ''' and TXT, and reloads the whole control from that string. TXT is read as RTF, so backslashes
    ''' and braces in it act as control characters, and reassigning Rtf resets the selection.
    ''' </summary>
    Sub TXTNoParagraph(ByVal TXT As String, Optional ByVal TXTSize As Integer = 11)
        With frmReport.RtfRep
            .Rtf = frmReport.RtfRep.Rtf.Substring(0, frmReport.RtfRep.Rtf.LastIndexOf("}")) & Str_newCYR2 & "\sa10\fs" & (2 * TXTSize).ToString & " " & TXT
        End With
    End Sub

    ''' <summary>
    ''' Pastes the bitmap at the current selection through the clipboard with the given paragraph
    ''' alignment; whatever the clipboard held before is replaced and then cleared.
    ''' </summary>
    Sub TXTImagePaste(ByVal ImgRES As Bitmap, Optional ByVal IMGAlign As HorizontalAlignment = HorizontalAlignment.Center)
        frmReport.RtfRep.SelectionAlignment = IMGAlign
        Clipboard.SetImage(ImgRES)
        frmReport.RtfRep.Paste()
        Clipboard.Clear()
    End Sub

    ''' <summary>
    ''' Shows the image in a modal tool window 20 pixels larger than the image each way, 40 pixels
    ''' in from the right of the primary screen's working area and 50 from the top. ShowDialog
    ''' blocks until the window is closed, after which the form is disposed.
    ''' </summary>
    Sub Show_Help_Form(ByVal TmpImg As Bitmap, ByVal Text_Of_Form As String)
        Dim HelpForm As New Form
        With HelpForm
            .FormBorderStyle = FormBorderStyle.FixedToolWindow
            .StartPosition = FormStartPosition.Manual
            .ShowInTaskbar = False
            .Width = TmpImg.Width + 20
            .Height = TmpImg.Height + 20
            .Left = Screen.PrimaryScreen.WorkingArea.Width - (HelpForm.Width + 40)
            .Top = 50
            .BackgroundImageLayout = ImageLayout.Center
            .BackgroundImage = TmpImg
            .Text = Text_Of_Form
            .ShowDialog()
            .Dispose()
        End With
    End Sub

    ''' <summary>
    ''' Straight line through (X1, Y1) and (X3, Y3) evaluated at ARG, extrapolating outside the
    ''' interval; X1 = X3 gives Infinity or NaN. Example: ARG=15, X1=10, X3=20, Y1=1, Y3=3 gives 2.
    ''' </summary>
    Function L_Interp(ByVal ARG As Single, ByVal X1 As Single, ByVal X3 As Single, ByVal Y1 As Single, ByVal Y3 As Single) As Single
        L_Interp = Y1 + (ARG - X1) * (Y3 - Y1) / (X3 - X1)
    End Function
    ''' <summary>
    ''' Bilinear interpolation. X1, X2 are values at Z1, Z2 on one line and X3, X4 at Z1, Z2 on the
    ''' other. ARG1 interpolates both lines between Z1 and Z2, then ARG2 interpolates between those
    ''' two results over Z3..Z4. Example: X = 1, 3, 5, 7 with Z1=0, Z2=10, Z3=0, Z4=10 and
    ''' ARG1=ARG2=5 gives T1=2, T2=6 and 4.
    ''' </summary>
    Function L_Interp_BI(ByVal X1 As Single, ByVal X2 As Single, ByVal X3 As Single, ByVal X4 As Single, ByVal ARG1 As Single, ByVal ARG2 As Single, _
                         ByVal Z1 As Single, ByVal Z2 As Single, ByVal Z3 As Single, ByVal Z4 As Single) As Single
        Dim T1, T2 As Single
        T1 = X1 + (ARG1 - Z1) * (X2 - X1) / (Z2 - Z1)
        T2 = X3 + (ARG1 - Z1) * (X4 - X3) / (Z2 - Z1)
        L_Interp_BI = T1 + (ARG2 - Z3) * (T2 - T1) / (Z4 - Z3)
    End Function
#End Region

End Module
