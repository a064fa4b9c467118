/*
 * Reads box measurements, weight and calibration status from table TbServiceInt of an OLE DB
 * database, and asks for a calibration. The constructor only builds the connection string. Each
 * public method opens the shared connection, runs one statement, and closes it again. Every method
 * retries a failed statement by calling itself, counted by the shared repete field, so calls on
 * one instance must not overlap.
 */
using System;
using System.Globalization;
using System.Data.OleDb;
using System.Data;

namespace Cubagem
{
    public class cubagem : IDisposable
    {
        
        private  OleDbConnection con;
        /// <summary>
        /// Retries already made by the running method. A method retries while this is below 3,
        /// which gives at most four attempts with 50 ms pauses between them, and each call's
        /// finally block sets it back to 0.
        /// </summary>
        private int repete;

        
        public cubagem()
        {
            try
            {
                con = new OleDbConnection();
                string stringConexao = "";
                string caminho = System.Environment.GetEnvironmentVariable("windir");

                // If windir is unset, caminho starts as null and becomes just "/cubagem.txt".
                caminho += "/cubagem.txt";

                // The whole file content is taken as the connection string, so the file must hold
                // nothing else.
                using (System.IO.StreamReader arquivo = new System.IO.StreamReader(caminho))
                {
                    stringConexao = arquivo.ReadToEnd();
                    stringConexao = stringConexao + ";Mode=Read";
                    arquivo.Close();
                }
                con.ConnectionString = stringConexao;
            }
            catch (Exception)
            {
                // Any failure, such as a missing file, is replaced by this message, and the
                // original exception is dropped.
                throw new Exception("Banco de dados não encontrado!");
            }
        }

        /// <summary>
        /// Errors while disposing are ignored.
        /// </summary>
        public void Dispose()
        { 
          //close db
            try { con.Dispose(); }
            catch (Exception) { }
        }

        /// <summary>
        /// Sets stCalibrar to True on every row whose stCalibrado is False. A failure on the fourth
        /// attempt is rethrown to the caller.
        /// </summary>
        public void calibrar()
        {
            try
            {
                con.Open();

                using (OleDbCommand cmd = con.CreateCommand())
                {
                    cmd.CommandText = @"UPDATE TbServiceInt SET stCalibrar = True where stCalibrado=False ";
                    cmd.ExecuteNonQuery();
                }

                con.Close();
            }
            catch (Exception)
            {
                if (con.State != ConnectionState.Closed) { con.Close(); }
                if (repete < 3)
                {
                    repete++;
                    System.Threading.Thread.Sleep(50);
                    // The nested call runs before this call's finally block, so repete keeps
                    // counting across attempts.
                    calibrar();
                }
                else
                {
                    // After the last retry fails, the caller is told instead of believing the
                    // calibration was requested.
                    throw;
                }
            }
            finally
            {
                repete = 0;
                if (con.State != ConnectionState.Closed) { con.Close(); }
            }
        }

        /// <summary>
        /// Returns true when at least one row has stCalibrado = True. After four failed attempts it
        /// returns false, the same answer as when no row matches.
        /// </summary>
        public bool estaCalibrado()
        {
            bool retorno = false;
            try
            {

                con.Open();

                using (OleDbDataAdapter da = new OleDbDataAdapter("Select stCalibrado From TbServiceInt where stCalibrado = True", con))
                {
                    using (DataTable dt = new DataTable())
                    {
                        da.Fill(dt);

                        if (dt.Rows.Count > 0)
                        {
                            retorno = true;
                        }
                    }
                }

                con.Close();
                return retorno;
            }
            catch (Exception)
            {
                if (con.State != ConnectionState.Closed) { con.Close(); }
                if (repete < 3)
                {
                    repete++;
                    System.Threading.Thread.Sleep(50);
                    return estaCalibrado();
                }
                else
                {
                    return false;
                }
            }
            finally
            {
                repete = 0;
                if (con.State != ConnectionState.Closed) { con.Close(); }
            }
        }

        public cubagemMedida requisitaMedidas()
        {
            cubagemMedida medidas = new cubagemMedida();
            medidas.EhValido = false;

            try
            {
                // Only rows measured in the last three seconds count; at 14:05:10 the cutoff is
                // 14:05:07 of the same day.
                DateTime data = System.DateTime.Now.AddSeconds(-3d);
                // The month-first invariant format matches the #...# date literal that Access SQL
                // expects.
                string dtMedida = data.ToString("MM/dd/yyyy H:mm:ss", CultureInfo.InvariantCulture);

                con.Open();

                using (OleDbDataAdapter da = new OleDbDataAdapter("Select vlAltura,vllargura,vlComprimento From TbServiceInt where dtMedida >= #" + dtMedida + "# ORDER BY dtMedida DESC", con))
                {
                    using (DataTable dt = new DataTable())
                    {
                        da.Fill(dt);
                        if (dt.Rows.Count > 0)
                        {
                            medidas.EhValido = true;
                            // Only the newest row is read. Values are turned into text and parsed
                            // with the current culture, so an unparsable value throws and leads to
                            // a retry.
                            medidas.Altura = Double.Parse(dt.Rows[0]["vlAltura"].ToString());
                            medidas.Largura = Double.Parse(dt.Rows[0]["vlLargura"].ToString());
                            medidas.Comprimento = Double.Parse(dt.Rows[0]["vlComprimento"].ToString());
                        }
                    }
                }

                con.Close();
            }
            catch (Exception)
            {
                // A row that failed to parse may have left the result marked valid or partly filled.
                medidas = new cubagemMedida();
                if (con.State != ConnectionState.Closed) { con.Close(); }
                if (repete < 3)
                {
                    repete++;
                    System.Threading.Thread.Sleep(50);
                    return requisitaMedidas();
                }
            }
            finally
            {
                repete = 0;
                if (con.State != ConnectionState.Closed) { con.Close(); }
            }

            // When no row matched or all four attempts failed, EhValido is false and every size is
            // 0.
            return medidas;
        }

        /// <summary>
        /// Returns the newest weight recorded in the last five seconds. It returns 0 when there is
        /// no such row or when all four attempts fail.
        /// </summary>
        public double requisitaPeso()
        {
            double retorno = 0;

            try
            {
                DateTime data = System.DateTime.Now.AddSeconds(-5d);
                string dtPeso = data.ToString("MM/dd/yyyy H:mm:ss", CultureInfo.InvariantCulture);

                con.Open();

                using (OleDbDataAdapter da = new OleDbDataAdapter("Select vlpeso From TbServiceInt where dtPeso >= #" + dtPeso + "# ORDER BY dtPeso DESC", con))
                {
                    using (DataTable dt = new DataTable())
                    {
                        da.Fill(dt);
                        if (dt.Rows.Count > 0)
                        {
                            retorno = Double.Parse(dt.Rows[0]["vlPeso"].ToString());
                        }
                    }
                }

                con.Close();
            }
            catch (Exception)
            {
                if (con.State != ConnectionState.Closed) { con.Close(); }
                if (repete < 3)
                {
                    repete++;
                    System.Threading.Thread.Sleep(50);
                    return requisitaPeso();
                }
            }
            finally
            {
                repete = 0;
                if (con.State != ConnectionState.Closed) { con.Close(); }
            }

            return retorno;
        }

    }
}
