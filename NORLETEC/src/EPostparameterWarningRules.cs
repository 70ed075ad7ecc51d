namespace NORLETEC
{
}
