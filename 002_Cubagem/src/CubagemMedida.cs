/*
 * Holds one set of box measurements returned by requisitaMedidas: height, width and length, plus a
 * flag that tells whether they were read at all.
 */
namespace Cubagem
{
    public class cubagemMedida
    {
        private bool stValido;
        private double vlLargura;
        private double vlAltura;
        private double vlComprimento;

        public cubagemMedida(){}

        /// <summary>
        /// A new instance has this flag false and every size 0.
        /// </summary>
        public bool EhValido
        {
            get { return stValido; }
            set { stValido = value; }
        }
        public double Largura
        {
            get { return vlLargura; }
            set { vlLargura = value; }
        }
        public double Altura
        {
            get { return vlAltura; }
            set { vlAltura = value; }
        }
        public double Comprimento
        {
            get { return vlComprimento; }
            set { vlComprimento = value; }
        }
    }
}
