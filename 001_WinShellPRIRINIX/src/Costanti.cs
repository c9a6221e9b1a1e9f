/*
 * Sixteen integer constants, numbered consecutively from 0 to 15 with no gaps or duplicates, so
 * each gives a distinct code.
 */
using Microsoft.VisualBasic;

namespace WinShellPRIRINIX {
    sealed class Costanti {

        /// <summary>
        /// Because the values start at zero, they can index a zero-based array of sixteen slots
        /// directly.
        /// </summary>
        public const int T_IVS = 0;
        public const int T_NB = 1;
        public const int T_ANT = 2;
        public const int T_VEG = 3;
        public const int T_NBS = 4;
        public const int T_ANTS = 5;
        public const int T_SIR = 6;
        public const int T_OR = 7;
        public const int T_NBN = 8;
        public const int T_VEGS = 9;
        public const int T_NBNS = 10;
        public const int T_SIRS = 11;
        public const int T_SIRFB = 12;
        public const int T_PEGUL = 13;
        public const int T_ANTPL = 14;
        public const int T_POLAISFB = 15;
    }
}
