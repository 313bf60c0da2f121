/*
 * A double-precision 3D vector value type with component access, arithmetic operators, exact
 * equality, and dot, cross, length and angle helpers.
 */
using System;

namespace Math3D
{
    //======================================================================
    //== Struct Vector3 : Basic 3d vector implementation

    public struct Vector3
    {
        public double X, Y, Z;
        public Vector3(double x, double y, double z)
        {
            X = x; Y = y; Z = z;
        }

        public Vector3(double[] xyz)
        {
            X = xyz[0];
            Y = xyz[1];
            Z = xyz[2];
        }

        public Vector3(Point3d pt)
        {
            X = pt.X;
            Y = pt.Y;
            Z = pt.Z;
        }

        public static Vector3 Zero() { return new Vector3(0, 0, 0); }
        public static Vector3 Infinity() { return new Vector3(double.PositiveInfinity, double.PositiveInfinity, double.PositiveInfinity); }

        public double Length2
        {
            get { return X * X + Y * Y + Z * Z; }
        }
        public double Length
        {
            get { return Math.Sqrt(Length2); }
        }
        public Vector3 Normalized
        {
            get
            {
                // A zero vector normalizes to zero instead of dividing by zero, so callers get
                // (0,0,0) for a degenerate direction.
                if (Length == 0) return new Vector3(0, 0, 0);
                return new Vector3(X / Length, Y / Length, Z / Length);
            }
        }
        public Vector3 Absolute { get { return new Vector3(Math.Abs(X), Math.Abs(Y), Math.Abs(Z)); } }
        /// <summary>
        /// Only NaN makes a vector invalid; infinite components, as from Infinity(), still count as
        /// valid.
        /// </summary>
        public bool IsValid()
        {
            if (double.IsNaN(X) || double.IsNaN(Y) || double.IsNaN(Z)) return false;
            return true;
        }

        /// <summary>
        /// Reads treat any index other than 0 or 1 as Z, while writes change only the component
        /// whose index matches, so setting index 5 does nothing.
        /// </summary>
        public double this[int n]
        {
            get { return (n == 0) ? X : (n == 1) ? Y : Z; }
            set { X = (n == 0) ? value : X; Y = (n == 1) ? value : Y; Z = (n == 2) ? value : Z; }
        }

        public static Vector3 operator +(Vector3 v1, Vector3 v2)
        {
            return new Vector3(v1.X + v2.X, v1.Y + v2.Y, v1.Z + v2.Z);
        }
        public static Vector3 operator -(Vector3 v1, Vector3 v2)
        {
            return new Vector3(v1.X - v2.X, v1.Y - v2.Y, v1.Z - v2.Z);
        }
        public static Vector3 operator *(Vector3 v1, double v2)
        {
            return new Vector3(v1.X * v2, v1.Y * v2, v1.Z * v2);
        }
        public static Vector3 operator *(double v2, Vector3 v1)
        {
            return new Vector3(v1.X * v2, v1.Y * v2, v1.Z * v2);
        }
        public static Vector3 operator /(Vector3 v1, double v2)
        {
            return new Vector3(v1.X / v2, v1.Y / v2, v1.Z / v2);
        }
        public static Vector3 operator -(Vector3 v1)
        {
            return v1 * -1;
        }
        public static bool operator ==(Vector3 v1, Vector3 v2)
        {
            // Components are compared exactly, so values that differ only by rounding are unequal.
            return (v1.X == v2.X) && (v1.Y == v2.Y) && (v1.Z == v2.Z);
        }
        public static bool operator !=(Vector3 v1, Vector3 v2)
        {
            return !(v1 == v2);
        }
        public override bool Equals(object obj)
        {
            if (!(obj is Vector3)) return false;
            Vector3 o = (Vector3)obj;
            return o == this;
        }
        /// <summary>
        /// Equal vectors hash alike because the hash depends only on the component sum; vectors
        /// with the same sum, such as (1,2,0) and (0,0,3), collide.
        /// </summary>
        public override int GetHashCode()
        {
            return (int)((X + Y + Z) % int.MaxValue);
        }

        /// <summary>
        /// Right-handed cross product: (1,0,0) × (0,1,0) gives (0,0,1).
        /// </summary>
        public Vector3 crossProduct(Vector3 b)
        {
            return new Vector3(
                (Y * b.Z) - (Z * b.Y),
                (Z * b.X) - (X * b.Z),
                (X * b.Y) - (Y * b.X)
                );
        }
        public double dotProduct(Vector3 b) { return X * b.X + Y * b.Y + Z * b.Z; }

        public string ToString(string format) { return "(" + X.ToString(format) + "," + Y.ToString(format) + "," + Z.ToString(format) + ")"; }

        /// <summary>
        /// Radians from 0 to π. A zero vector on either side gives π/2. The dot product is kept
        /// within -1..1, since rounding can push it just past for parallel vectors.
        /// </summary>
        public double angle(Vector3 b)
        {
            Vector3 a1 = Normalized;
            Vector3 a2 = b.Normalized;
            return Math.Acos(Math.Max(-1, Math.Min(1, a1.dotProduct(a2))));
        }

    }

}
