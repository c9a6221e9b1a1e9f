using Microsoft.VisualBasic;
using Microsoft.VisualBasic.Compatibility.VB6;
using System.Windows.Forms;
using System.Runtime.InteropServices;

namespace WinShellPRIRINIX {
    sealed class CostantiCheck {
        // Codigo del programma
        public const string prog_name = "WSW0178";
        public const int CodiceCliente = 18;
        public const bool DemoCodici = false;
        // Controllo sul cambiamento dei selezionati
        public static bool change_select;
        // Controllo sul cambiamento di livello
        public static bool levelchange;
        // Scadenza Data del programma
        public static string DataScade;
        // variabile demo
        public static bool Demo;
        // variabile livello
        public static int Livello;
        // chiave di base
        public const string keyfix = "";
        /// <summary>
        /// Both file names repeat prog_name literally, so change them together with it.
        /// </summary>
        public const string file_chiavi = "WSW0178.key";
        public const string fileN = "WSW0178.dat";
        // Numero massimo di tentativi possibili
        public const int max_tentativi = 10;
        /// <summary>
        /// A byte holds 0 to 255, which easily covers the limit of 10 in max_tentativi.
        /// </summary>
        public static byte cont_tentativi;
        public static GroupBox MyBox1;
        public static GroupBox MyBox2;
        public static GroupBox MyBox3;
        // variabile Windows Directory
        public static object AppDir;
        public static object DirSize;
        // variabile chiave pc cliente
        public static string keypc;
        // variabile stringa key level
        public static string keylevel;
        // variabile numero di serie di C nell'hard disk
        public static string HDnumber;
        // variabile Hnumber
        public static string Hnumber;
        // variabile Lnumber
        public static string Lnumber;
        // variabile nome file dati
        public static string FileData;
        // variabile nome file scadenza
        public static string FileSdate;
        // variabile Fdate1
        public static string Fdate1;
        // variabile Fdate2
        public static string Fdate2;
        // variabile Fdate3
        public static string Fdate3;
        // variable serial number
        public static string codcliT;

        //
        // API Declarations
        //

        [DllImport("kernel32", EntryPoint = "CreateMutexA", ExactSpelling = true, CharSet = CharSet.Ansi, SetLastError = true)]
        public static extern int CreateMutex(int lpMutexAttributes, int bInitialOwner, [MarshalAs(UnmanagedType.VBByRefStr)] ref string lpName);
        /// <summary>
        /// The ANSI call writes into lpBuffer in place and returns the length written, or 0 on
        /// failure.
        /// </summary>
        [DllImport("kernel32", EntryPoint = "GetWindowsDirectoryA", ExactSpelling = true, CharSet = CharSet.Ansi, SetLastError = true)]
        public static extern int GetWindowsDirectory([MarshalAs(UnmanagedType.VBByRefStr)] ref string lpBuffer, int nSize);
        // vettore delle textbox
        public static TextBox[] TextBox1_Check = new TextBox[5];
        public static TextBox[] TextBox2_Check = new TextBox[5];
        public static TextBox[] TextBox3_Check = new TextBox[11];
        // vettore nome file da controllare
        public static string[] file_copy = new string[23];
        // vettore fotografia database
        public static int[] Immagine = new int[501];
        // variabili utilizzate nelle func. create mutex e GetWindowsDirectory
        public static object BufferSize = 250;
        /// <summary>
        /// Keep this length equal to BufferSize, so a size taken from BufferSize never exceeds the
        /// real buffer.
        /// </summary>
        public static FixedLengthString lpBuffer = new FixedLengthString(250);
        public static object[] code = new object[201];
        public static object[] insertR = new object[21];
        public static object[] insert = new object[21];
        public static object[] insertT = new object[21];
        public static object[] level = new object[11];
    }
}
