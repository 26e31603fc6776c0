// Stand-in for the Moserware SecretSplitter library (Moserware.Security.Cryptography, not served here):
// SecretCombiner.Combine joins Shamir secret shares written as "[checksum type-]x-hexy", one a line,
// in the library's (and ssss-combine's) way: the points lie on a polynomial over GF(2^n), n = 4 * the
// hex digits of y, reduced by the pentanomial x^n + x^a + x^b + x^c + 1 with a, then b, then c smallest
// (the low-weight table the library uses); each y first gets x^k added (k = the number of shares), the
// constant term is found by Lagrange interpolation at 0, and secrets of 8 bytes or more are un-diffused
// with ssss's keyless XTEA rounds. RecoveredTextString is the UTF-8 text of the recovered bytes.
using System;
using System.Collections.Concurrent;
using System.Collections.Generic;
using System.Linq;
using System.Numerics;
using System.Text;
using System.Text.RegularExpressions;

namespace Moserware.Security.Cryptography
{
    public static class SecretCombiner
    {
        const string SharePattern = @"((?<checksum>[0-9a-fA-F]{2})(?<type>[0-9a-fA-F])-)?(?<x>[0-9]+)-(?<y>[0-9a-fA-F]+)";

        public static CombinedSecret Combine(string allShares)
        {
            var points = Regex.Matches(allShares, SharePattern).Cast<Match>()
                .Select(m => new { X = BigInteger.Parse(m.Groups["x"].Value), Y = m.Groups["y"].Value }).ToArray();
            if (points.Length == 0) throw new ArgumentException("You must provide at least one secret share (piece).");
            var field = new GF2n(points[0].Y.Length * 4);
            var xs = points.Select(p => p.X).ToArray();
            var ys = points.Select(p => field.Add(Hex(p.Y), field.Power(p.X, points.Length))).ToArray();
            BigInteger total = 0;
            for (int i = 0; i < xs.Length; i++)
            {
                BigInteger num = 1, den = 1;
                for (int j = 0; j < xs.Length; j++)
                    if (i != j) { num = field.Multiply(num, xs[j]); den = field.Multiply(den, field.Add(xs[i], xs[j])); }
                total = field.Add(total, field.Multiply(field.Multiply(num, field.Inverse(den)), ys[i]));
            }
            int rawLength = total.ToByteArray().Length;
            return new CombinedSecret(Bytes(rawLength < 8 ? total : Xtea.Unscramble(total)));
        }

        static BigInteger Hex(string s) => BigInteger.Parse("0" + s, System.Globalization.NumberStyles.HexNumber);

        /// <summary>Big-endian bytes without a sign byte (none for zero).</summary>
        internal static byte[] Bytes(BigInteger v)
        {
            var le = v.ToByteArray().ToList();
            while (le.Count > 0 && le[le.Count - 1] == 0) le.RemoveAt(le.Count - 1);
            le.Reverse();
            return le.ToArray();
        }

        internal static BigInteger FromBytes(byte[] bigEndian) => new BigInteger(bigEndian.Reverse().Concat(new byte[] { 0 }).ToArray());
    }

    public class CombinedSecret
    {
        public CombinedSecret(byte[] recoveredBytes) { RecoveredBytes = recoveredBytes; }
        public byte[] RecoveredBytes { get; }
        public string RecoveredTextString => Encoding.UTF8.GetString(RecoveredBytes);
    }

    /// <summary>GF(2^n) arithmetic on polynomials held as bits of a BigInteger.</summary>
    class GF2n
    {
        static readonly ConcurrentDictionary<int, BigInteger> moduli = new ConcurrentDictionary<int, BigInteger>();
        readonly int n;
        readonly BigInteger modulus;

        public GF2n(int n) { this.n = n; modulus = moduli.GetOrAdd(n, Pentanomial); }

        public BigInteger Add(BigInteger a, BigInteger b) => a ^ b;

        public BigInteger Multiply(BigInteger a, BigInteger b) => Reduce(a == b ? Square(a) : Clmul(a, b), modulus, n);

        public BigInteger Power(BigInteger a, int e)
        {
            BigInteger r = 1;
            for (int i = 0; i < e; i++) r = Multiply(r, a);
            return r;
        }

        /// <summary>a^(2^n - 2), the inverse of a non-zero a.</summary>
        public BigInteger Inverse(BigInteger a)
        {
            BigInteger r = 1, sq = a;
            for (int i = 1; i < n; i++) { sq = Multiply(sq, sq); r = Multiply(r, sq); }
            return r;
        }

        static BigInteger Clmul(BigInteger a, BigInteger b)
        {
            BigInteger r = 0;
            for (int i = 0; !b.IsZero; i++, b >>= 1) if (!b.IsEven) r ^= a << i;
            return r;
        }

        static readonly ushort[] spread = Enumerable.Range(0, 256).Select(b => (ushort)Enumerable.Range(0, 8).Sum(i => (b >> i & 1) << 2 * i)).ToArray();

        // Squaring over GF(2) only spreads the bits: bit i goes to bit 2i.
        static BigInteger Square(BigInteger a)
        {
            var le = a.ToByteArray();
            var r = new byte[le.Length * 2 + 1];
            for (int i = 0; i < le.Length; i++) { r[2 * i] = (byte)spread[le[i]]; r[2 * i + 1] = (byte)(spread[le[i]] >> 8); }
            return new BigInteger(r);
        }

        static int Degree(BigInteger a)
        {
            if (a.IsZero) return -1;
            var le = a.ToByteArray();
            int top = le.Length - 1;
            while (le[top] == 0) top--;
            int d = top * 8;
            for (int b = le[top]; b > 1; b >>= 1) d++;
            return d;
        }

        static BigInteger Reduce(BigInteger a, BigInteger m, int degM)
        {
            for (int d = Degree(a); d >= degM; d = Degree(a)) a ^= m << (d - degM);
            return a;
        }

        static BigInteger Pentanomial(int n)
        {
            for (int a = 3; a < n; a++)
                for (int b = 2; b < a; b++)
                    for (int c = 1; c < b; c++)
                    {
                        var f = (BigInteger.One << n) | (BigInteger.One << a) | (BigInteger.One << b) | (BigInteger.One << c) | 1;
                        if (Irreducible(f, n)) return f;
                    }
            throw new ArgumentException("no pentanomial of degree " + n);
        }

        // Rabin: f of degree n is irreducible iff x^(2^n) = x mod f and gcd(x^(2^(n/p)) - x, f) = 1 for each prime p | n.
        static bool Irreducible(BigInteger f, int n)
        {
            BigInteger x = 2;
            Func<int, BigInteger> frob = k => { var r = x; for (int i = 0; i < k; i++) r = Reduce(Square(r), f, n); return r; };
            if (frob(n) != x) return false;
            foreach (int p in Enumerable.Range(2, n - 1).Where(p => n % p == 0 && Enumerable.Range(2, p - 2).All(q => p % q != 0)))
                if (Gcd(frob(n / p) ^ x, f) != 1) return false;
            return true;
        }

        static BigInteger Gcd(BigInteger a, BigInteger b)
        {
            while (!b.IsZero) { var r = Degree(a) < Degree(b) ? a : Reduce(a, b, Degree(b)); a = b; b = r; }
            return a;
        }
    }

    /// <summary>ssss's diffusion: keyless XTEA rounds over a window sliding two bytes at a time, on 16-bit words least significant first.</summary>
    static class Xtea
    {
        const uint Delta = 0x9E3779B9;

        public static BigInteger Unscramble(BigInteger input)
        {
            var be = SecretCombiner.Bytes(input);
            int size = be.Length;
            if (size % 2 != 0) be = new byte[] { 0 }.Concat(be).ToArray();
            var data = new byte[be.Length];
            for (int w = be.Length - 2, k = 0; w >= 0; w -= 2) { data[k++] = be[w]; data[k++] = be[w + 1]; }
            if (be.Length != size) data[be.Length - 2] = data[be.Length - 1];
            for (int i = 40 * size - 2; i >= 0; i -= 2) Slice(data, i, size);
            if (size % 2 == 1) { data[data.Length - 1] = data[data.Length - 2]; data[data.Length - 2] = 0; }
            var result = new byte[data.Length];
            for (int w = data.Length - 2, k = 0; w >= 0; w -= 2) { result[k++] = data[w]; result[k++] = data[w + 1]; }
            return SecretCombiner.FromBytes(result);
        }

        static void Slice(byte[] d, int idx, int len)
        {
            var v = new uint[2];
            for (int i = 0; i < 2; i++)
                for (int j = 0; j < 4; j++) v[i] = v[i] << 8 | d[(idx + 4 * i + j) % len];
            uint sum = unchecked(32 * Delta);
            for (int r = 0; r < 32; r++)
            {
                v[1] -= (((v[0] << 4) ^ (v[0] >> 5)) + v[0]) ^ sum;
                sum -= Delta;
                v[0] -= (((v[1] << 4) ^ (v[1] >> 5)) + v[1]) ^ sum;
            }
            for (int i = 0; i < 2; i++)
                for (int j = 0; j < 4; j++) d[(idx + 4 * i + j) % len] = (byte)(v[i] >> (24 - 8 * j));
        }
    }
}
