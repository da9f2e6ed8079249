/* Stand-in for the native numerical library that src/MathLib.vb declares ("mathlib").
   Built by gcc into stubs/libmathlib.so; see README.md. */
#include <math.h>
#include <stdlib.h>
#include <string.h>

/* Selects the generator by name, without reseeding it; this stand-in has one, "Default". */
void RanSetRan(const char *name)
{
    (void)name;
}

/* Next uniform number in [0,1) of the selected generator. */
double DRanU(void)
{
    return drand48();
}

/* log |Gamma(x)| */
double DLogGamma(double x)
{
    return lgamma(x);
}

/* LAPACK: LU factorisation and inverse from it. */
void dgetrf_(const int *m, const int *n, double *a, const int *lda, int *ipiv, int *info);
void dgetri_(const int *n, double *a, const int *lda, const int *ipiv, double *work,
             const int *lwork, int *info);

/* A matrix is an array of row pointers into one contiguous block of rows x cols doubles. */
double **MatAllocBlock(int rows, int cols)
{
    double **m = malloc(rows * sizeof *m);
    m[0] = malloc((size_t)rows * cols * sizeof **m);
    for (int i = 1; i < rows; i++)
        m[i] = m[0] + (size_t)i * cols;
    return m;
}

void MatFreeBlock(double **m)
{
    free(m[0]);
    free(m);
}

/* Copies vector v, row after row, into m. */
void MatCopyVecr(double **m, const double *v, int rows, int cols)
{
    memcpy(m[0], v, (size_t)rows * cols * sizeof *v);
}

/* Copies m, row after row, into vector v. */
void VecrCopyMat(double *v, double **m, int rows, int cols)
{
    memcpy(v, m[0], (size_t)rows * cols * sizeof *v);
}

/* Inverts the n x n matrix m in place and returns 1; for a singular matrix returns 0 and leaves
   m as it was. LAPACK reads the block column by column, that is the transpose, whose inverse is
   the transpose of the inverse, so the block comes back as the inverse row by row. */
int IInvert(double **m, int n)
{
    int info, lwork = n * n;
    double *a = malloc((size_t)n * n * sizeof *a), *work = malloc((size_t)lwork * sizeof *work);
    int *ipiv = malloc(n * sizeof *ipiv);
    memcpy(a, m[0], (size_t)n * n * sizeof *a);
    dgetrf_(&n, &n, a, &n, ipiv, &info);
    if (info == 0)
        dgetri_(&n, a, &n, ipiv, work, &lwork, &info);
    if (info == 0)
        memcpy(m[0], a, (size_t)n * n * sizeof *a);
    free(a);
    free(work);
    free(ipiv);
    return info == 0;
}

/* Auto-covariances acf[k], k = 0 .. lags, of the count values of x, about their mean and
   divided by count, for the flag 0 that Form1 passes. Returns 1. */
int IGetAcf(const double *x, int count, int lags, double *acf, int flag)
{
    double mean = 0;
    (void)flag;
    for (int t = 0; t < count; t++)
        mean += x[t];
    mean /= count;
    for (int k = 0; k <= lags; k++) {
        acf[k] = 0;
        for (int t = k; t < count; t++)
            acf[k] += (x[t] - mean) * (x[t - k] - mean);
        acf[k] /= count;
    }
    return 1;
}
