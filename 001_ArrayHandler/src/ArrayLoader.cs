using System;
using System.IO;
using Microsoft.VisualBasic;
using System.Windows.Forms;
using Microsoft.VisualBasic.CompilerServices;
using System.Runtime.InteropServices;

namespace ArrayHandler
{
    /// <summary>
    /// Callers reach the class through the _ArrayLoader interface only; its DispId numbers must
    /// stay as they are for late-bound clients.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [ComClass]
    public class ArrayLoader : ArrayLoader._ArrayLoader, IDisposable
    {
        private bool disposed;

        public string[] the1dArray;
        public string[,] the2dArray;
        public string[,] the3dArray;
        public string[,] the4dArray;
        public string[,] the5dArray;

        private DialogResult VisDialog;
        private bool LoadUdenDialogbox;

        private string FilNavn;
        private string ExtFilter;
        private string Startbibliotek;
        public string Separator;

        // Konstruktør
        public ArrayLoader()
        {
            // Indlæs alle egenskaberne for ARRAY-hjælpeklassen
            disposed = false;
            the1dArray = new string[1];
            the2dArray = new string[1, 2];
            the3dArray = new string[1, 3];
            the4dArray = new string[1, 4];
            the5dArray = new string[1, 5];
            // Tab is the default; any string can be set, and splitting compares it
            // case-sensitively.
            Separator = "\t";
            LoadUdenDialogbox = false;
        }

        // OPRYDNING
        public void Dispose(bool disposing)
        {
            // No resources are held, so this only records that Dispose ran.
            if (!disposed)
            {
            }
            disposed = true;
        }

        // Metoden vil gå ud fra, at den administrerede ressource skal frigøres
        public void Dispose() 
        {
            Dispose(true);
            // There is no finalizer, so this call has no effect on collection.
            GC.SuppressFinalize(this);
        }

        /// <summary>
        /// COM clients call this through the interface; it routes to the same public Dispose.
        /// </summary>
        void _ArrayLoader.Dispose()
        {
            Dispose();
        }

        void IDisposable.Dispose()
        {
            Dispose();
        }

        // LOADER FUNKTIONERNE
        public void Load1dArray()
        {
            int teller = 0;
		
            // With the dialog skipped, FileName must already hold a readable path; nothing checks
            // it before the reader opens it.
            if (!LoadWithoutDialogbox)
            {
                OpenFileDialog OpenFileDialogs = new OpenFileDialog();
                // Gemmer først i hertil beregnede variable
                OpenFileDialogs.FileName = this.FileName;
                OpenFileDialogs.Filter = this.Filter;
                OpenFileDialogs.InitialDirectory = this.InitialDirectory;

                // Cancelling returns with the1dArray unchanged; ShowDialog tells a cancel from a
                // reload of the same data.
                this.ShowDialog = OpenFileDialogs.ShowDialog();
                if (this.ShowDialog != DialogResult.OK)
                {
                    Cursor.Current = Cursors.Default;
                    return;
                }

                this.FileName = OpenFileDialogs.FileName;

                // Reached only after the dialog returns OK, so this mostly guards an OK with no
                // name.
                if (Strings.Len(this.FileName) <= 0)
                {
                    Cursor.Current = Cursors.Default;
                    return;
                }
            }

            Cursor.Current = Cursors.WaitCursor;

            // Nu læser vi blot alle data fra filen
            StreamReader forstelaes = new StreamReader(this.FileName);
            string LaesLinje = "";

            // First pass only counts lines, so the array can be sized before it is filled.
            while (!forstelaes.EndOfStream)
            {
                LaesLinje = forstelaes.ReadLine();

                // Tjekker, hvor mange arrays i den 1-dimensionelle array der skal laves
                teller++;
            }

            // Nu beregner vi, antal data felter i den 1-dimensionelle array
            this.the1dArray = new string[teller];

            int i = 0;
            // A new reader over the rewound stream starts with an empty buffer and skips a
            // byte-order mark again. Both passes must see the same line count or the fill loop
            // overruns the array.
            forstelaes.BaseStream.Seek(0, SeekOrigin.Begin);
            forstelaes = new StreamReader(forstelaes.BaseStream);
            while (!forstelaes.EndOfStream)
            {
                LaesLinje = forstelaes.ReadLine();

                // Udfylder vores 1-dimensionelle array
                this.the1dArray[i] = LaesLinje;
                i++;
            }

            forstelaes.Close();
            forstelaes.Dispose();
            LaesLinje = "";
			
            Cursor.Current = Cursors.Default;
        }

        public void Load2dArray()
        {
            StreamReader forstelaes;
            int teller = 0;
            string[] Mellems;

            if (!LoadWithoutDialogbox)
            {
                OpenFileDialog OpenFileDialogs = new OpenFileDialog();
                // Gemmer først i hertil beregnede variable
                OpenFileDialogs.FileName = this.FileName;
                OpenFileDialogs.Filter = this.Filter;
                OpenFileDialogs.InitialDirectory = this.InitialDirectory;

                this.ShowDialog = OpenFileDialogs.ShowDialog();
                if (this.ShowDialog != DialogResult.OK)
                {
                    Cursor.Current = Cursors.Default;
                    return;
                }

                this.FileName = OpenFileDialogs.FileName;

                if (Strings.Len(this.FileName) <= 0)
                {
                    Cursor.Current = Cursors.Default;
                    return;
                }
            }

            Cursor.Current = Cursors.WaitCursor;

            // Nu læser vi blot alle data fra filen
            forstelaes = new StreamReader(this.FileName);
            string LaesLinje = "";

            while (!forstelaes.EndOfStream)
            {
                LaesLinje = forstelaes.ReadLine();

                // Tjekker, hvor mange arrays i den 2-dimensionelle array der skal laves
                teller += 1;
            }

            // Nu beregner vi, antal data felter i den 2-dimensionelle array
            this.the2dArray = new string[teller, 2];

            int i = 0;
            forstelaes.BaseStream.Seek(0, SeekOrigin.Begin);
            forstelaes = new StreamReader(forstelaes.BaseStream);
            using (forstelaes)
            while (!forstelaes.EndOfStream)
            {
                LaesLinje = forstelaes.ReadLine();
                // Every line must hold at least two fields, or Mellems[1] throws
                // IndexOutOfRangeException. Fields past the second are dropped, and a blank line
                // also throws.
                Mellems = Strings.Split(LaesLinje, Separator, -1, CompareMethod.Binary);

                // Udfylder vores 2-dimensionelle array til den orginale størrelse
                this.the2dArray[i, 0] = Mellems[0];
                this.the2dArray[i, 1] = Mellems[1];
                i++;
            }

            LaesLinje = "";
            Mellems = new string[1];

            Cursor.Current = Cursors.Default;
        }

        public void Load3dArray()
        {
            StreamReader forstelaes;
            int teller = 0;
            string[] Mellems;
		
            if (!LoadWithoutDialogbox)
            {
                OpenFileDialog OpenFileDialogs = new OpenFileDialog();
                // Gemmer først i hertil beregnede variable
                OpenFileDialogs.FileName = this.FileName;
                OpenFileDialogs.Filter = this.Filter;
                OpenFileDialogs.InitialDirectory = this.InitialDirectory;

                this.ShowDialog = OpenFileDialogs.ShowDialog();
                if (this.ShowDialog != DialogResult.OK)
                {
                    Cursor.Current = Cursors.Default;
                    return;
                }

                this.FileName = OpenFileDialogs.FileName;

                if (Strings.Len(this.FileName) <= 0)
                {
                    Cursor.Current = Cursors.Default;
                    return;
                }
            }

            Cursor.Current = Cursors.WaitCursor;

            // Nu læser vi blot alle data fra filen
            forstelaes = new StreamReader(this.FileName);
            string LaesLinje = "";

            while (!forstelaes.EndOfStream)
            {
                LaesLinje = forstelaes.ReadLine();

                // Tjekker, hvor mange arrays i den 3-dimensionelle array der skal laves 
                teller += 1;
            }

            // Nu beregner vi, antal data felter i den 3-dimensionelle array
            this.the3dArray = new string[teller, 3];

            int i = 0;
            forstelaes.BaseStream.Seek(0, SeekOrigin.Begin);
            forstelaes = new StreamReader(forstelaes.BaseStream);
            using (forstelaes)
            while (!forstelaes.EndOfStream)
            {
                LaesLinje = forstelaes.ReadLine();
                // Every line needs at least three separator-split fields; fewer throws, extra ones
                // are ignored.
                Mellems = Strings.Split(LaesLinje, Separator, -1, CompareMethod.Binary);

                // Udfylder vores 3-dimensionelle array til den orginale størrelse
                this.the3dArray[i, 0] = Mellems[0];
                this.the3dArray[i, 1] = Mellems[1];
                this.the3dArray[i, 2] = Mellems[2];
                i++;
            }

            LaesLinje = "";
            Mellems = new string[1];

            Cursor.Current = Cursors.Default;
        }

        public void Load4dArray()
        {
            StreamReader forstelaes;
            int teller = 0;
            string[] Mellems;

            if (!LoadWithoutDialogbox)
            {
                OpenFileDialog OpenFileDialogs = new OpenFileDialog();
                // Gemmer først i hertil beregnede variable
                OpenFileDialogs.FileName = this.FileName;
                OpenFileDialogs.Filter = this.Filter;
                OpenFileDialogs.InitialDirectory = this.InitialDirectory;

                this.ShowDialog = OpenFileDialogs.ShowDialog();
                if (this.ShowDialog != DialogResult.OK)
                {
                    Cursor.Current = Cursors.Default;
                    return;
                }

                this.FileName = OpenFileDialogs.FileName;

                if (Strings.Len(this.FileName) <= 0)
                {
                    Cursor.Current = Cursors.Default;
                    return;
                }
            }

            Cursor.Current = Cursors.WaitCursor;

            // Nu læser vi blot alle data fra filen
            forstelaes = new StreamReader(this.FileName);
            string LaesLinje = "";

            while (!forstelaes.EndOfStream)
            {
                LaesLinje = forstelaes.ReadLine();

                // Tjekker, hvor mange arrays i den 4-dimensionelle array der skal laves 
                teller += 1;
            }

            // Nu beregner vi, antal data felter i den 4-dimensionelle array
            this.the4dArray = new string[teller, 4];

            int i = 0;
            forstelaes.BaseStream.Seek(0, SeekOrigin.Begin);
            forstelaes = new StreamReader(forstelaes.BaseStream);
            using (forstelaes)
            while (!forstelaes.EndOfStream)
            {
                LaesLinje = forstelaes.ReadLine();
                // Every line needs at least four fields; for example "a\tb\tc" throws at
                // Mellems[3].
                Mellems = Strings.Split(LaesLinje, Separator, -1, CompareMethod.Binary);

                // Udfylder vores 4-dimensionelle array til den orginale størrelse
                this.the4dArray[i, 0] = Mellems[0];
                this.the4dArray[i, 1] = Mellems[1];
                this.the4dArray[i, 2] = Mellems[2];
                this.the4dArray[i, 3] = Mellems[3];
                i++;
            }

            LaesLinje = "";
            Mellems = new string[1];

            Cursor.Current = Cursors.Default;
        }

        public void Load5dArray()
        {
            StreamReader forstelaes;
            int teller = 0;
            string[] Mellems;

            if (!LoadWithoutDialogbox)
            {
                OpenFileDialog OpenFileDialogs = new OpenFileDialog();
                // Gemmer først i hertil beregnede variable
                OpenFileDialogs.FileName = this.FileName;
                OpenFileDialogs.Filter = this.Filter;
                OpenFileDialogs.InitialDirectory = this.InitialDirectory;

                // Unlike the other loaders, cancelling here leaves the cursor as it was.
                this.ShowDialog = OpenFileDialogs.ShowDialog();
                if (this.ShowDialog != DialogResult.OK)
                {
                    return;
                }

                this.FileName = OpenFileDialogs.FileName;

                if (Strings.Len(this.FileName) <= 0)
                {
                    Cursor.Current = Cursors.Default;
                    return;
                }
            }

            Cursor.Current = Cursors.WaitCursor;

            // Nu læser vi blot alle data fra filen
            forstelaes = new StreamReader(this.FileName);
            string LaesLinje = "";

            while (!forstelaes.EndOfStream)
            {
                LaesLinje = forstelaes.ReadLine();

                // Tjekker, hvor mange arrays i den 5-dimensionelle array der skal laves
                teller += 1;
            }

            // Nu beregner vi, antal data felter i den 5-dimensionelle array
            this.the5dArray = new string[teller, 5];

            int i = 0;
            forstelaes.BaseStream.Seek(0, SeekOrigin.Begin);
            forstelaes = new StreamReader(forstelaes.BaseStream);
            using (forstelaes)
            while (!forstelaes.EndOfStream)
            {
                LaesLinje = forstelaes.ReadLine();
                // Every line needs at least five fields; fewer throws, extra ones are ignored.
                Mellems = Strings.Split(LaesLinje, Separator, -1, CompareMethod.Binary);

                // Udfylder vores 5-dimensionelle array til den orginale størrelse
                this.the5dArray[i, 0] = Mellems[0];
                this.the5dArray[i, 1] = Mellems[1];
                this.the5dArray[i, 2] = Mellems[2];
                this.the5dArray[i, 3] = Mellems[3];
                this.the5dArray[i, 4] = Mellems[4];
                i++;
            }

            LaesLinje = "";
            Mellems = new string[1];

            Cursor.Current = Cursors.Default;
        }

        /// <summary>
        /// The result of the last Open dialog that a loader showed.
        /// </summary>
        public DialogResult ShowDialog
        {
            // Fremviser resultatet på OPEN DIALOGBOX
            get { return VisDialog; }
            set { VisDialog = value; }
        }

        public bool LoadWithoutDialogbox
        {
            // Load filen UDEN at vise OPEN DIALOGBOX
            get { return LoadUdenDialogbox; }
            set { LoadUdenDialogbox = value; }
        }

        // Placering gemmes og læses, hvis man gerne vil åbne op til en nøjagtig fil
        public string FileName
        {
            // Placering og filnavn
            get { return FilNavn; }
            set { FilNavn = value; }
        }

        public string Filter
        {
            // Filtrerer filtyperne
            get { return ExtFilter; }
            set { ExtFilter = value; }
        }

        public string InitialDirectory
        {
            // Mappen der skal åbnes i til at starte med
            get { return Startbibliotek; }
            set { Startbibliotek = value; }
        }

        [ComVisible(true)]
        public interface _ArrayLoader
        {
            [DispId(1)]
            void Dispose(bool disposing);

            [DispId(2)]
            void Dispose();

            [DispId(3)]
            void Load1dArray();

            [DispId(4)]
            void Load2dArray();

            [DispId(5)]
            void Load3dArray();

            [DispId(6)]
            void Load4dArray();

            [DispId(7)]
            void Load5dArray();

            /// <summary>
            /// The getter and setter share the property's DispId, as COM expects for one property.
            /// </summary>
            [DispId(8)]
            DialogResult ShowDialog { [DispId(8)] get; [DispId(8)] set; }

            [DispId(9)]
            bool LoadWithoutDialogbox { [DispId(9)] get; [DispId(9)] set; }

            [DispId(10)]
            string FileName { [DispId(10)] get; [DispId(10)] set; }

            [DispId(11)]
            string Filter { [DispId(11)] get; [DispId(11)] set; }

            [DispId(12)]
            string InitialDirectory { [DispId(12)] get; [DispId(12)] set; }
        }
    }
}
