/*
 * Tests the cubagem library against a separate SQLite station folder for each test. The
 * constructor runs maquina.sh "criar" to build that folder's database and cubagem.txt, then points
 * windir at it so cubagem finds them. Maquina runs further script commands on the same folder, and
 * Sql seeds or reads rows directly. The tests check how calibrar, estaCalibrado, requisitaMedidas
 * and requisitaPeso read those rows, including their time windows and what each returns when its
 * calls keep failing.
 */
using System;
using System.Diagnostics;
using System.IO;
using System.Linq;
using Mono.Data.Sqlite;
using Xunit;

namespace Cubagem.Tests
{
    // Each test makes its own station folder (database and cubagem.txt, through the machine stand-in) and points
    // windir at it.
    public class CubagemTests
    {
        /// <summary>
        /// The "N" format gives 32 hex digits with no hyphens, so each test instance gets its own
        /// folder name.
        /// </summary>
        private readonly string pasta = Path.Combine(Path.GetTempPath(), "cubagem-teste-" + Guid.NewGuid().ToString("N"));

        public CubagemTests()
        {
            // "criar" has to run before any cubagem is built, since the constructor test below
            // deletes the cubagem.txt this step writes.
            Maquina("criar");
            Environment.SetEnvironmentVariable("windir", pasta);
        }

        private void Maquina(params string[] argumentos)
        {
            // Walks up from the test binary's folder until it finds a directory holding "stubs".
            // If there is none, GetDirectoryName ends at null and Path.Combine throws.
            string dir = AppDomain.CurrentDomain.BaseDirectory;
            while (!Directory.Exists(Path.Combine(dir, "stubs"))) dir = Path.GetDirectoryName(dir);
            string script = Path.Combine(dir, "stubs", "maquina", "maquina.sh");
            // Quotes each part and orders them as script, command, folder, then the extra values.
            // For example, Maquina("peso", "3") becomes "…/maquina.sh" "peso" "<pasta>" "3".
            string linha = string.Join(" ", new[] { script, argumentos[0], pasta }.Concat(argumentos.Skip(1)).Select(a => "\"" + a + "\""));
            using (Process p = Process.Start(new ProcessStartInfo("bash", linha) { UseShellExecute = false }))
            {
                p.WaitForExit();
                // A non-zero exit from the script fails the calling test here.
                Assert.Equal(0, p.ExitCode);
            }
        }

        // Runs SQL on the station database; a row stamped `segundos` seconds ago is written with @antes.
        private object Sql(string sql, int segundos = 0)
        {
            using (var con = new SqliteConnection("Data Source=" + Path.Combine(pasta, "cubagem.db")))
            using (var cmd = new SqliteCommand(sql, con))
            {
                con.Open();
                // @antes is bound even when the SQL ignores it. With segundos = 10 it holds the
                // local time ten seconds back, written as text in the stored format.
                cmd.Parameters.AddWithValue("@antes", DateTime.Now.AddSeconds(-segundos).ToString("yyyy-MM-dd HH:mm:ss"));
                // ExecuteScalar returns the first column of the first row, or null for statements
                // such as INSERT.
                return cmd.ExecuteScalar();
            }
        }

        [Fact]
        public void CalibrarFlagsOnlyRowsNotYetCalibrated()
        {
            Sql("INSERT INTO TbServiceInt (stCalibrado, vlPeso) VALUES (TRUE, 1), (FALSE, 2)");

            new cubagem().calibrar();

            // Only the row with stCalibrado FALSE (weight 2) is expected flagged, and its REAL
            // value reads back through group_concat as "2.0".
            Assert.Equal("2.0", Sql("SELECT group_concat(vlPeso) FROM TbServiceInt WHERE stCalibrar"));
        }

        [Fact]
        public void EstaCalibradoOnceTheMachineCompletesTheRequest()
        {
            Maquina("peso", "3");
            var c = new cubagem();
            Assert.False(c.estaCalibrado());

            c.calibrar();
            // After calibrar the request is still pending, so estaCalibrado stays false until the
            // script's "calibrar" command completes it.
            Assert.False(c.estaCalibrado());
            Maquina("calibrar");

            Assert.True(c.estaCalibrado());
        }

        [Fact]
        public void RequisitaMedidasGivesTheNewestReadingWithinThreeSeconds()
        {
            Sql("INSERT INTO TbServiceInt (vlAltura, vlLargura, vlComprimento, dtMedida) VALUES (1, 1, 1, @antes)", 10);
            Sql("INSERT INTO TbServiceInt (vlAltura, vlLargura, vlComprimento, dtMedida) VALUES (5, 5, 5, @antes)", 1);
            // The rows seeded 10 s and 1 s ago are older than the script's reading, so 10, 20.5
            // and 30 are the values expected back.
            Maquina("medidas", "10", "20.5", "30");

            cubagemMedida medida = new cubagem().requisitaMedidas();

            Assert.True(medida.EhValido);
            Assert.Equal(new[] { 10d, 20.5, 30 }, new[] { medida.Altura, medida.Largura, medida.Comprimento });
        }

        [Fact]
        public void RequisitaMedidasIsInvalidForAnOlderOrIncompleteReading()
        {
            // A reading 5 s old falls outside the three-second window, so the result is invalid
            // and all zeros.
            Sql("INSERT INTO TbServiceInt (vlAltura, vlLargura, vlComprimento, dtMedida) VALUES (1, 2, 3, @antes)", 5);
            var c = new cubagem();

            cubagemMedida medida = c.requisitaMedidas();

            Assert.False(medida.EhValido);
            Assert.Equal(new[] { 0d, 0, 0 }, new[] { medida.Altura, medida.Largura, medida.Comprimento });

            // A fresh row that lacks width and length is still invalid.
            Sql("INSERT INTO TbServiceInt (vlAltura, dtMedida) VALUES (4, @antes)", 1);

            medida = c.requisitaMedidas();

            Assert.False(medida.EhValido);
            Assert.Equal(new[] { 0d, 0, 0 }, new[] { medida.Altura, medida.Largura, medida.Comprimento });
        }

        [Fact]
        public void RequisitaPesoGivesTheNewestWeightWithinFiveSecondsElseZero()
        {
            // An 8-second-old weight is outside the five-second window, so requisitaPeso gives 0.
            Sql("INSERT INTO TbServiceInt (vlPeso, dtPeso) VALUES (7, @antes)", 8);
            var c = new cubagem();
            Assert.Equal(0d, c.requisitaPeso());

            Sql("INSERT INTO TbServiceInt (vlPeso, dtPeso) VALUES (4, @antes)", 3);
            // The 3-second-old weight would qualify, but the script's newer 12.5 is expected
            // instead.
            Maquina("peso", "12.5");

            Assert.Equal(12.5, c.requisitaPeso());
        }

        [Fact]
        public void ConstructorFailsWithoutCubagemTxt()
        {
            File.Delete(Path.Combine(pasta, "cubagem.txt"));

            Exception e = Assert.Throws<Exception>(() => new cubagem());

            Assert.Equal("Banco de dados não encontrado!", e.Message);
        }

        [Fact]
        public void ACallThatKeepsFailingEndsInFalseTheInvalidResultOrAnExceptionAfterItsRetries()
        {
            // Without the table every query fails, which drives each method into its retry path.
            Sql("DROP TABLE TbServiceInt");
            var c = new cubagem();
            Stopwatch relogio = Stopwatch.StartNew();

            Assert.False(c.estaCalibrado());

            Assert.True(relogio.ElapsedMilliseconds >= 150, "three retries, 50 ms apart");
            Assert.False(c.requisitaMedidas().EhValido);
            Assert.Equal(0d, c.requisitaPeso());
            // Unlike the other three methods, calibrar is expected to throw once its retries run
            // out.
            Assert.ThrowsAny<Exception>(() => c.calibrar());
        }
    }
}
