// Stand-in for the CAD host's Autodesk.AutoCAD.Geometry: points, vectors and the plane transform of a block reference.
using System;

namespace Autodesk.AutoCAD.Geometry
{
    public struct Vector3d
    {
        public Vector3d(double x, double y, double z) { X = x; Y = y; Z = z; }
        public double X { get; private set; }
        public double Y { get; private set; }
        public double Z { get; private set; }
    }

    public struct Point3d
    {
        public Point3d(double x, double y, double z) { X = x; Y = y; Z = z; }
        public double X { get; private set; }
        public double Y { get; private set; }
        public double Z { get; private set; }
        public Vector3d GetAsVector() { return new Vector3d(X, Y, Z); }
        public static Point3d operator +(Point3d p, Vector3d v) { return new Point3d(p.X + v.X, p.Y + v.Y, p.Z + v.Z); }
        public override string ToString() { return string.Format("({0:0.###}, {1:0.###}, {2:0.###})", X, Y, Z); }
    }

    public struct Vector2d
    {
        public Vector2d(double x, double y) { X = x; Y = y; }
        public double X { get; private set; }
        public double Y { get; private set; }
        public static Vector2d operator +(Vector2d a, Vector2d b) { return new Vector2d(a.X + b.X, a.Y + b.Y); }
        public static Vector2d operator /(Vector2d a, double d) { return new Vector2d(a.X / d, a.Y / d); }
    }

    public struct Scale3d
    {
        /// <summary>
        /// The three factors are dropped here, whereas the real Scale3d keeps them as its X, Y and
        /// Z factors.
        /// </summary>
        public Scale3d(double x, double y, double z) { }
    }

    /// <summary>A rotation about Z followed by a move: all that block references use here.</summary>
    public struct Matrix3d
    {
        internal Matrix3d(double rotation, Vector3d displacement) { Rotation = rotation; Displacement = displacement; }
        internal double Rotation { get; private set; }
        internal Vector3d Displacement { get; private set; }
        public static Matrix3d Identity { get { return new Matrix3d(0, new Vector3d(0, 0, 0)); } }
        internal Point3d Apply(Point3d p)
        {
            double c = Math.Cos(Rotation), s = Math.Sin(Rotation);
            return new Point3d(p.X * c - p.Y * s + Displacement.X, p.X * s + p.Y * c + Displacement.Y, p.Z + Displacement.Z);
        }
    }
}
