/*
 * Round-trip tests for ArraySaver and ArrayLoader with xUnit. xUnit builds a new instance for each
 * test, so each test gets its own temporary file, which Dispose deletes. The saver and loader
 * built by the helpers skip the dialog and point at that file, and RoundTrip picks the save and
 * load pair for the grid's width.
 */
using System;
using System.IO;
using System.Text;
using Xunit;

namespace ArrayHandler.Tests
{
    public class ArrayHandlerTests : IDisposable
    {
        /// <summary>
        /// Path.GetTempFileName creates an empty file, which is why the file still has length 0
        /// when nothing is written.
        /// </summary>
        private readonly string file = Path.GetTempFileName();

        public void Dispose()
        {
            File.Delete(file);
        }

        /// <summary>
        /// Each cell names its position, for example Cells(2, 3)[1, 2] is "r1c2".
        /// </summary>
        private static string[,] Cells(int rows, int columns)
        {
            var cells = new string[rows, columns];
            for (int row = 0; row < rows; row++)
                for (int column = 0; column < columns; column++)
                    cells[row, column] = "r" + row + "c" + column;
            return cells;
        }

        // Saves the cells with the saver for that width and loads them back with the loader.
        private static string[,] RoundTrip(ArraySaver saver, ArrayLoader loader, string[,] cells)
        {
            // Callers pass grids of 2 to 5 columns; width 5 lands in the default branch.
            switch (cells.GetLength(1))
            {
                case 2: saver.the2dOutputArray = cells; saver.Save2dArrayToFile(); loader.Load2dArray(); return loader.the2dArray;
                case 3: saver.the3dOutputArray = cells; saver.Save3dArrayToFile(); loader.Load3dArray(); return loader.the3dArray;
                case 4: saver.the4dOutputArray = cells; saver.Save4dArrayToFile(); loader.Load4dArray(); return loader.the4dArray;
                default: saver.the5dOutputArray = cells; saver.Save5dArrayToFile(); loader.Load5dArray(); return loader.the5dArray;
            }
        }

        private ArraySaver Saver() => new ArraySaver { SaveWithoutDialogbox = true, FileName = file };

        private ArrayLoader Loader() => new ArrayLoader { LoadWithoutDialogbox = true, FileName = file };

        [Fact]
        public void EachWidthRoundTripsThroughTheFile()
        {
            // One saver and one loader are reused for every width, so each save overwrites the
            // file.
            var saver = Saver();
            var loader = Loader();
            saver.the1dOutputArray = new[] { "one", "two", "three" };
            saver.Save1dArrayToFile();
            loader.Load1dArray();
            Assert.Equal(new[] { "one", "two", "three" }, loader.the1dArray);

            for (int columns = 2; columns <= 5; columns++)
            {
                var cells = Cells(3, columns);
                Assert.Equal(cells, RoundTrip(saver, loader, cells));
            }
            // The last save was 3 rows by 5 columns, and row 2 shows the cells joined by the
            // default tab separator.
            Assert.Equal("r2c0\tr2c1\tr2c2\tr2c3\tr2c4", File.ReadAllLines(file)[2]);

            // A byte-order mark at the start of the file is not part of the first line.
            File.WriteAllText(file, "one\ttwo\n", new UTF8Encoding(true));
            // Load1dArray keeps each whole line, tab included, while Load2dArray splits on the
            // tab.
            loader.Load1dArray();
            loader.Load2dArray();
            Assert.Equal("one\ttwo", loader.the1dArray[0]);
            Assert.Equal("one", loader.the2dArray[0, 0]);
        }

        [Fact]
        public void OtherSeparatorIsWrittenAndSplitOn()
        {
            var saver = Saver();
            var loader = Loader();
            // Saver and loader must use the same separator. With ";" the space and the tab inside
            // cells are kept as text.
            saver.Separator = ";";
            loader.Separator = ";";
            var cells = new[,] { { "a b", "c\td", "e" } };

            Assert.Equal(cells, RoundTrip(saver, loader, cells));
            // TrimEnd removes the line ending after the single row.
            Assert.Equal("a b;c\td;e", File.ReadAllText(file).TrimEnd());
        }

        [Fact]
        public void SaveLeavesOneEmptyRowSoASecondSaveWritesAnEmptyLine()
        {
            var saver = Saver();
            saver.the3dOutputArray = Cells(2, 3);
            saver.Save3dArrayToFile();
            Assert.Equal(2, File.ReadAllLines(file).Length);
            // After saving, the output array is replaced by one row of three null cells.
            Assert.Equal(new string[1, 3], saver.the3dOutputArray);

            saver.Save3dArrayToFile();
            // Saving that empty row writes three empty cells, which is two tabs on one line.
            Assert.Equal(new[] { "\t\t" }, File.ReadAllLines(file));
        }

        [Fact]
        public void SaveWithoutDialogAndWithoutFileNameWritesNothingAndKeepsTheArray()
        {
            var saver = Saver();
            saver.FileName = "";
            var cells = Cells(1, 2);
            saver.the2dOutputArray = cells;
            saver.Save2dArrayToFile();
            Assert.Same(cells, saver.the2dOutputArray);
            Assert.Equal(0, new FileInfo(file).Length);
        }

        [Fact]
        public void LineWithTooFewFieldsThrowsOnLoad()
        {
            // The second line has only three fields where the 4-column load reads four, so
            // indexing the split parts fails.
            File.WriteAllText(file, "a\tb\tc\td\na\tb\tc\n");
            Assert.Throws<IndexOutOfRangeException>(() => Loader().Load4dArray());
        }
    }
}
